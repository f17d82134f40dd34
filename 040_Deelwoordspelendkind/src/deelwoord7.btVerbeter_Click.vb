' Checks one answer per btVerbeter click against fixed word lists for three exercises. lbTel2 and
' lbTel3 each walk a list of ten verbs through four fields: stam1a, uitgang1a, naamw1 and pv1a.
' lbTel4 walks the sentence boxes tb1 to tb10 in two rounds, first with the lbTel2 list and then
' with the lbTel3 list. A right answer advances that counter's text and shows goed1, goed2 or
' goed3 with goedx; a wrong one keeps the counter and shows fout1 and foutx, and a wrong sentence
' also writes a hint into pv1 and pv2. The counters and fields are shared with btWissen_Click in
' the same partial class, which uses the same counter values to choose the field to empty.
Partial Public Class deelwoord7
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Checks the current step of three exercise parts. Each part keeps its progress as text in a
    ''' label: lbTel2 and lbTel3 for building participles, lbTel4 for the sentences. This is one
    ''' If/ElseIf chain, so at most one branch runs per click. A counter tested earlier wins over
    ''' one tested later whenever both hold a step value.
    ''' </summary>
    Private Sub btVerbeter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btVerbeter.Click
        ' Timer80 is enabled on every click, before any answer is compared and even when no branch
        ' matches.
        Timer80.Enabled = True
        ' Every test in this chain is an exact string match, so an answer with an extra space
        ' counts as wrong. The counter is label text compared as a string, not a number. For each
        ' word, x1 checks the stem field, x2 the ending, x3 the noun and x4 the full participle,
        ' where x is the word index 0 to 9. So "1" to "4" is the first word and "91" to "94" the
        ' last.
        If lbTel2.Text = "1" And stam1a.Text = "vermoeien" Then
            ' Only a right answer advances: "1" becomes "2", so the next click tests uitgang1a
            ' instead of stam1a. The chain is evaluated once per click, so the new value is not
            ' tested again until the next click.
            lbTel2.Text = "2"
            ' LemonChiffon marks a right field. It also replaces the LightSkyBlue left by an
            ' earlier wrong try at this step.
            stam1a.BackColor = Color.LemonChiffon
            ' goed1 is shown for a right stem or noun, goed2 for a right ending and goed3 for a
            ' right full participle. This branch does not hide fout1 or foutx.
            goed1.Visible = True
            ' goedx comes with every right result and foutx with every wrong one. This handler
            ' hides neither, so after a mix of answers both can be visible.
            goedx.Visible = True
        ElseIf lbTel2.Text = "1" And stam1a.Text <> "vermoeien" Then
            ' A wrong answer leaves lbTel2 unchanged, so the next click checks the same field
            ' again. The pupil cannot move past a step without typing the expected word.
            stam1a.BackColor = Color.LightSkyBlue
            ' An empty stam1a also lands here, because the <> test is true for empty text. For
            ' lbTel2 and lbTel3, each step value therefore runs exactly one branch of its pair,
            ' while the lbTel4 steps skip an empty box.
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "2" And uitgang1a.Text = "de" Then
            ' The ending is checked on its own, not against what is in the stem field. The stem
            ' plus the ending gives the full participle: "vermoeien" + "de" = "vermoeiende".
            lbTel2.Text = "3"
            ' Step "2" accepts only "de" here. "d" is right only for words 3, 4 and 9 of this
            ' list, at steps "32", "42" and "92".
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "2" And uitgang1a.Text <> "de" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            ' A wrong ending keeps "2". uitgang1a is compared with "de" alone, so "nde" or "de "
            ' with a trailing space is wrong.
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "3" And naamw1.Text = "reis" Then
            ' The noun is the word the participle goes with in this item. It is checked as a
            ' separate step and is not part of the participle.
            lbTel2.Text = "4"
            ' Example: lbTel2 "3" with naamw1 "reis" moves to "4", and the next click checks pv1a
            ' for "vermoeiende".
            naamw1.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "3" And naamw1.Text <> "reis" Then
            naamw1.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "4" And pv1a.Text = "vermoeiende" Then
            ' A right full participle moves the counter from "4" to "10", not to "11". No branch
            ' in this chain tests "10", "20" and so on up to "100". While lbTel2 holds one of
            ' those values, a click falls through to the lbTel3 and lbTel4 tests.
            lbTel2.Text = "10"
            ' pv1a is compared with the whole participle. This handler does not build it from
            ' stam1a and uitgang1a, so a right stem and ending do not fill it in.
            pv1a.BackColor = Color.LemonChiffon
            ' goed3 appears only at the participle step (units digit 4) of the lbTel2 and lbTel3
            ' lists, never for stems, endings, nouns or sentences.
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "4" And pv1a.Text <> "vermoeiende" Then
            ' A wrong participle keeps "4". Word 0 is finished only when pv1a holds "vermoeiende"
            ' exactly; the other three fields are not read again at this step.
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "11" And stam1a.Text = "verwachten" Then
            lbTel2.Text = "12"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "11" And stam1a.Text <> "verwachten" Then
            ' Colours are never reset between words. stam1a keeps the LemonChiffon from word 0
            ' until this word's first check turns it blue or sets it again.
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "12" And uitgang1a.Text = "de" Then
            ' Word 1 also expects "de", so an uitgang1a that still holds word 0's "de" passes this
            ' step on the first click.
            lbTel2.Text = "13"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "12" And uitgang1a.Text <> "de" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "13" And naamw1.Text = "ogen" Then
            ' The noun "ogen" belongs to word 1. naamw1 is checked on its own, not against the
            ' stem or the ending.
            lbTel2.Text = "14"
            naamw1.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "13" And naamw1.Text <> "ogen" Then
            naamw1.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "14" And pv1a.Text = "verwachtende" Then
            ' Trace: "11" to "12" to "13" to "14" to "20" takes four right clicks. Any wrong click
            ' in between repeats that step.
            lbTel2.Text = "20"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "14" And pv1a.Text <> "verwachtende" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "21" And stam1a.Text = "beslissen" Then
            lbTel2.Text = "22"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "21" And stam1a.Text <> "beslissen" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "22" And uitgang1a.Text = "de" Then
            lbTel2.Text = "23"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "22" And uitgang1a.Text <> "de" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "23" And naamw1.Text = "wedstrijd" Then
            lbTel2.Text = "24"
            naamw1.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "23" And naamw1.Text <> "wedstrijd" Then
            naamw1.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "24" And pv1a.Text = "beslissende" Then
            ' Word 2 is finished when "24" becomes "30", in the same way "4" becomes "10".
            lbTel2.Text = "30"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "24" And pv1a.Text <> "beslissende" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "31" And stam1a.Text = "vervelen" Then
            lbTel2.Text = "32"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "31" And stam1a.Text <> "vervelen" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "32" And uitgang1a.Text = "d" Then
            ' vervelen, ontsnappen and niezen take "d" instead of "de". For example, "vervelen" +
            ' "d" = "vervelend", and the full participle expected at x4 has no final e.
            lbTel2.Text = "33"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "32" And uitgang1a.Text <> "d" Then
            ' Example: at "32", an uitgang1a holding "de" lands here, since only "d" passes this
            ' step. The counter stays at "32".
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "33" And naamw1.Text = "werkje" Then
            lbTel2.Text = "34"
            naamw1.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "33" And naamw1.Text <> "werkje" Then
            naamw1.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "34" And pv1a.Text = "vervelend" Then
            ' Here the full participle has no final e, matching the "d" ending expected at step
            ' "32".
            lbTel2.Text = "40"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "34" And pv1a.Text <> "vervelend" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "41" And stam1a.Text = "ontsnappen" Then
            lbTel2.Text = "42"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "41" And stam1a.Text <> "ontsnappen" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "42" And uitgang1a.Text = "d" Then
            ' Word 4 expects "d" like word 3, so an uitgang1a that still holds word 3's "d" passes
            ' this step on the first click.
            lbTel2.Text = "43"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "42" And uitgang1a.Text <> "d" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "43" And naamw1.Text = "gas" Then
            lbTel2.Text = "44"
            naamw1.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "43" And naamw1.Text <> "gas" Then
            naamw1.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "44" And pv1a.Text = "ontsnappend" Then
            ' Word 4 is finished when "44" becomes "50".
            lbTel2.Text = "50"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "44" And pv1a.Text <> "ontsnappend" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "51" And stam1a.Text = "troosten" Then
            lbTel2.Text = "52"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "51" And stam1a.Text <> "troosten" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "52" And uitgang1a.Text = "de" Then
            lbTel2.Text = "53"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "52" And uitgang1a.Text <> "de" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "53" And naamw1.Text = "woorden" Then
            lbTel2.Text = "54"
            naamw1.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "53" And naamw1.Text <> "woorden" Then
            naamw1.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "54" And pv1a.Text = "troostende" Then
            lbTel2.Text = "60"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "54" And pv1a.Text <> "troostende" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "61" And stam1a.Text = "redden" Then
            lbTel2.Text = "62"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "61" And stam1a.Text <> "redden" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "62" And uitgang1a.Text = "de" Then
            lbTel2.Text = "63"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "62" And uitgang1a.Text <> "de" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "63" And naamw1.Text = "engel" Then
            lbTel2.Text = "64"
            naamw1.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "63" And naamw1.Text <> "engel" Then
            naamw1.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "64" And pv1a.Text = "reddende" Then
            lbTel2.Text = "70"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "64" And pv1a.Text <> "reddende" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "71" And stam1a.Text = "vechten" Then
            lbTel2.Text = "72"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "71" And stam1a.Text <> "vechten" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "72" And uitgang1a.Text = "de" Then
            lbTel2.Text = "73"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "72" And uitgang1a.Text <> "de" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "73" And naamw1.Text = "jongens" Then
            lbTel2.Text = "74"
            naamw1.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "73" And naamw1.Text <> "jongens" Then
            naamw1.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "74" And pv1a.Text = "vechtende" Then
            lbTel2.Text = "80"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "74" And pv1a.Text <> "vechtende" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "81" And stam1a.Text = "slippen" Then
            lbTel2.Text = "82"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "81" And stam1a.Text <> "slippen" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "82" And uitgang1a.Text = "de" Then
            lbTel2.Text = "83"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "82" And uitgang1a.Text <> "de" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "83" And naamw1.Text = "vrachtwagen" Then
            lbTel2.Text = "84"
            naamw1.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "83" And naamw1.Text <> "vrachtwagen" Then
            naamw1.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "84" And pv1a.Text = "slippende" Then
            lbTel2.Text = "90"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "84" And pv1a.Text <> "slippende" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "91" And stam1a.Text = "niezen" Then
            lbTel2.Text = "92"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "91" And stam1a.Text <> "niezen" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "92" And uitgang1a.Text = "d" Then
            ' Step "92" expects "d" again, so a "de" left over from word 8 fails here.
            lbTel2.Text = "93"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "92" And uitgang1a.Text <> "d" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "93" And naamw1.Text = "meisje" Then
            lbTel2.Text = "94"
            naamw1.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "93" And naamw1.Text <> "meisje" Then
            naamw1.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel2.Text = "94" And pv1a.Text = "niezend" Then
            ' "100" closes the lbTel2 list; no lbTel2 branch matches after this.
            lbTel2.Text = "100"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "94" And pv1a.Text <> "niezend" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "1" And stam1a.Text = "blaffen" Then
            ' The lbTel3 branches are reached only when lbTel2 holds none of its step values,
            ' because the lbTel2 tests come first in the chain. The steps, colours and labels are
            ' the same as for lbTel2, with a second list of ten words.
            lbTel3.Text = "2"
            ' The lbTel3 steps check the same four fields as the lbTel2 steps. Nothing in this
            ' handler resets their text or colours between the two lists.
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "1" And stam1a.Text <> "blaffen" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "2" And uitgang1a.Text = "de" Then
            lbTel3.Text = "3"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "2" And uitgang1a.Text <> "de" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "3" And naamw1.Text = "hond" Then
            ' Word 0 of the lbTel3 list pairs the participle "blaffende" with the noun "hond". The
            ' full trace is "1" to "2" to "3" to "4" to "10".
            lbTel3.Text = "4"
            naamw1.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "3" And naamw1.Text <> "hond" Then
            naamw1.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "4" And pv1a.Text = "blaffende" Then
            ' As with lbTel2, a right full participle moves "4" to "10", and the tens values match
            ' no lbTel3 branch.
            lbTel3.Text = "10"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "4" And pv1a.Text <> "blaffende" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "11" And stam1a.Text = "terugkeren" Then
            lbTel3.Text = "12"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "11" And stam1a.Text <> "terugkeren" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "12" And uitgang1a.Text = "de" Then
            lbTel3.Text = "13"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "12" And uitgang1a.Text <> "de" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "13" And naamw1.Text = "klacht" Then
            lbTel3.Text = "14"
            naamw1.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "13" And naamw1.Text <> "klacht" Then
            naamw1.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "14" And pv1a.Text = "terugkerende" Then
            lbTel3.Text = "20"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "14" And pv1a.Text <> "terugkerende" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "21" And stam1a.Text = "razen" Then
            lbTel3.Text = "22"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "21" And stam1a.Text <> "razen" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "22" And uitgang1a.Text = "de" Then
            lbTel3.Text = "23"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "22" And uitgang1a.Text <> "de" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "23" And naamw1.Text = "man" Then
            lbTel3.Text = "24"
            naamw1.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "23" And naamw1.Text <> "man" Then
            naamw1.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "24" And pv1a.Text = "razende" Then
            lbTel3.Text = "30"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "24" And pv1a.Text <> "razende" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "31" And stam1a.Text = "juichen" Then
            lbTel3.Text = "32"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "31" And stam1a.Text <> "juichen" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "32" And uitgang1a.Text = "de" Then
            lbTel3.Text = "33"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "32" And uitgang1a.Text <> "de" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "33" And naamw1.Text = "menigte" Then
            lbTel3.Text = "34"
            naamw1.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "33" And naamw1.Text <> "menigte" Then
            naamw1.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "34" And pv1a.Text = "juichende" Then
            lbTel3.Text = "40"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "34" And pv1a.Text <> "juichende" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "41" And stam1a.Text = "aanmeren" Then
            lbTel3.Text = "42"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "41" And stam1a.Text <> "aanmeren" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "42" And uitgang1a.Text = "de" Then
            lbTel3.Text = "43"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "42" And uitgang1a.Text <> "de" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "43" And naamw1.Text = "boot" Then
            lbTel3.Text = "44"
            naamw1.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "43" And naamw1.Text <> "boot" Then
            naamw1.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "44" And pv1a.Text = "aanmerende" Then
            lbTel3.Text = "50"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "44" And pv1a.Text <> "aanmerende" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "51" And stam1a.Text = "doorstappen" Then
            lbTel3.Text = "52"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "51" And stam1a.Text <> "doorstappen" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "52" And uitgang1a.Text = "de" Then
            lbTel3.Text = "53"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "52" And uitgang1a.Text <> "de" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "53" And naamw1.Text = "wandelaars" Then
            lbTel3.Text = "54"
            naamw1.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "53" And naamw1.Text <> "wandelaars" Then
            naamw1.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "54" And pv1a.Text = "doorstappende" Then
            lbTel3.Text = "60"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "54" And pv1a.Text <> "doorstappende" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "61" And stam1a.Text = "spelen" Then
            lbTel3.Text = "62"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "61" And stam1a.Text <> "spelen" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "62" And uitgang1a.Text = "de" Then
            lbTel3.Text = "63"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "62" And uitgang1a.Text <> "de" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "63" And naamw1.Text = "kleuters" Then
            lbTel3.Text = "64"
            naamw1.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "63" And naamw1.Text <> "kleuters" Then
            naamw1.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "64" And pv1a.Text = "spelende" Then
            lbTel3.Text = "70"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "64" And pv1a.Text <> "spelende" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "71" And stam1a.Text = "vertrekken" Then
            lbTel3.Text = "72"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "71" And stam1a.Text <> "vertrekken" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "72" And uitgang1a.Text = "de" Then
            lbTel3.Text = "73"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "72" And uitgang1a.Text <> "de" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "73" And naamw1.Text = "trein" Then
            lbTel3.Text = "74"
            naamw1.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "73" And naamw1.Text <> "trein" Then
            naamw1.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "74" And pv1a.Text = "vertrekkende" Then
            lbTel3.Text = "80"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "74" And pv1a.Text <> "vertrekkende" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "81" And stam1a.Text = "winnen" Then
            lbTel3.Text = "82"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "81" And stam1a.Text <> "winnen" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "82" And uitgang1a.Text = "de" Then
            lbTel3.Text = "83"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "82" And uitgang1a.Text <> "de" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "83" And naamw1.Text = "ploeg" Then
            lbTel3.Text = "84"
            naamw1.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "83" And naamw1.Text <> "ploeg" Then
            naamw1.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "84" And pv1a.Text = "winnende" Then
            lbTel3.Text = "90"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "84" And pv1a.Text <> "winnende" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "91" And stam1a.Text = "genieten" Then
            lbTel3.Text = "92"
            stam1a.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "91" And stam1a.Text <> "genieten" Then
            stam1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "92" And uitgang1a.Text = "de" Then
            lbTel3.Text = "93"
            uitgang1a.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "92" And uitgang1a.Text <> "de" Then
            uitgang1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "93" And naamw1.Text = "oudjes" Then
            lbTel3.Text = "94"
            naamw1.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "93" And naamw1.Text <> "oudjes" Then
            naamw1.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "94" And pv1a.Text = "genietende" Then
            ' "100" closes the lbTel3 list; no lbTel3 branch matches after this.
            lbTel3.Text = "100"
            pv1a.BackColor = Color.LemonChiffon
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "94" And pv1a.Text <> "genietende" Then
            pv1a.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True

            '_____________GREEP 4__________________
        ElseIf lbTel4.Text = "1" And tb1.Text = "vermoeiende" Then
            ' lbTel4 counts up by one per sentence, so "1" checks tb1 and "10" checks tb10. It is
            ' reached only when neither lbTel2 nor lbTel3 holds a step value. A right sentence
            ' advances the counter and shows a label, but changes no colour.
            lbTel4.Text = "2"
            ' In round one, odd steps show goed1 and even steps show goed2, from "1" to "10". No
            ' lbTel4 branch shows goed3.
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "1" And tb1.Text <> "vermoeiende" And tb1.Text <> "" Then
            ' A wrong answer that is not empty puts the infinitive in pv1 and the ending in pv2 as
            ' a hint. Together they spell the expected word: "vermoeien" + "de" gives
            ' "vermoeiende". An empty box matches neither branch for this step, so clicking with
            ' it empty leaves the counter, colours and labels as they were.
            pv1.Text = "vermoeien"
            ' In this handler pv1 and pv2 keep this hint after the next right answer; only another
            ' wrong sentence overwrites them.
            pv2.Text = "de"
            ' The counter stays at this step, so the next click checks the same box again.
            tb1.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "2" And tb2.Text = "verwachtende" Then
            ' The sentence order follows the lbTel2 list, so tb2 expects word 1's participle,
            ' "verwachtende".
            lbTel4.Text = "3"
            goed2.Visible = True
            ' This right answer also hides fout1. The other right-answer branches for lbTel4 leave
            ' fout1 as it was.
            fout1.Visible = False
            goedx.Visible = True
        ElseIf lbTel4.Text = "2" And tb2.Text <> "verwachtende" And tb2.Text <> "" Then
            pv1.Text = "verwachten"
            pv2.Text = "de"
            tb2.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "3" And tb3.Text = "beslissende" Then
            lbTel4.Text = "4"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "3" And tb3.Text <> "beslissende" And tb3.Text <> "" Then
            ' Hint for step "3": "beslissen" + "de" spells "beslissende".
            pv1.Text = "beslissen"
            pv2.Text = "de"
            tb3.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "4" And tb4.Text = "vervelend" Then
            ' tb4 must hold "vervelend" with no final e, the same text lbTel2 expects at step
            ' "34". "vervelende" goes to the wrong branch below.
            lbTel4.Text = "5"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "4" And tb4.Text <> "vervelend" And tb4.Text <> "" Then
            pv1.Text = "vervelen"
            ' vervelen, ontsnappen and niezen get "d" in the hint, the same ending expected for
            ' them in the lbTel2 steps.
            pv2.Text = "d"
            ' Example: a wrong try at step "4" leaves tb4 blue even after "vervelend" is accepted
            ' and the counter moves to "5".
            tb4.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "5" And tb5.Text = "ontsnappend" Then
            lbTel4.Text = "6"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "5" And tb5.Text <> "ontsnappend" And tb5.Text <> "" Then
            ' Hint for step "5": "ontsnappen" + "d" spells "ontsnappend".
            pv1.Text = "ontsnappen"
            pv2.Text = "d"
            tb5.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "6" And tb6.Text = "troostende" Then
            lbTel4.Text = "7"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "6" And tb6.Text <> "troostende" And tb6.Text <> "" Then
            pv1.Text = "troosten"
            pv2.Text = "de"
            tb6.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "7" And tb7.Text = "reddende" Then
            lbTel4.Text = "8"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "7" And tb7.Text <> "reddende" And tb7.Text <> "" Then
            ' Hint for step "7": "redden" + "de" spells "reddende".
            pv1.Text = "redden"
            pv2.Text = "de"
            tb7.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "8" And tb8.Text = "vechtende" Then
            lbTel4.Text = "9"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "8" And tb8.Text <> "vechtende" And tb8.Text <> "" Then
            pv1.Text = "vechten"
            pv2.Text = "de"
            tb8.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "9" And tb9.Text = "slippende" Then
            ' A right tb9 moves to "10", whose branches check tb10 against "niezend".
            lbTel4.Text = "10"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "9" And tb9.Text <> "slippende" And tb9.Text <> "" Then
            pv1.Text = "slippen"
            pv2.Text = "de"
            tb9.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "10" And tb10.Text = "niezend" Then
            ' Round one ends at "11", but round two's first branches test "11-". While lbTel4
            ' holds "11", no lbTel4 branch matches, so a click with lbTel2 and lbTel3 off their
            ' step values only enables Timer80.
            lbTel4.Text = "11"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "10" And tb10.Text <> "niezend" And tb10.Text <> "" Then
            ' Hint for step "10": "niezen" + "d" spells "niezend", the last "d" word of round one.
            pv1.Text = "niezen"
            pv2.Text = "d"
            tb10.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "11-" And tb1.Text = "blaffende" Then
            ' From this step on, tb1 to tb10 are checked against the lbTel3 word list, in the same
            ' order, with the same hint scheme.
            lbTel4.Text = "12"
            ' Round two reuses tb1 to tb10. A box left blue in round one stays blue, because the
            ' right-answer branches here set no colour.
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "11-" And tb1.Text <> "blaffende" And tb1.Text <> "" Then
            pv1.Text = "blaffen"
            pv2.Text = "de"
            ' Example: tb1 "blafende" gives the hint "blaffen" and "de" and keeps "11-".
            tb1.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "12" And tb2.Text = "terugkerende" Then
            lbTel4.Text = "13"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "12" And tb2.Text <> "terugkerende" And tb2.Text <> "" Then
            ' Hint for step "12": "terugkeren" + "de" spells "terugkerende".
            pv1.Text = "terugkeren"
            pv2.Text = "de"
            tb2.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "13" And tb3.Text = "razende" Then
            lbTel4.Text = "14"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "13" And tb3.Text <> "razende" And tb3.Text <> "" Then
            ' Hint for step "13": "razen" + "de" spells "razende".
            pv1.Text = "razen"
            pv2.Text = "de"
            tb3.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "14" And tb4.Text = "juichende" Then
            lbTel4.Text = "15"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "14" And tb4.Text <> "juichende" And tb4.Text <> "" Then
            ' Hint for step "14": "juichen" + "de" spells "juichende".
            pv1.Text = "juichen"
            pv2.Text = "de"
            tb4.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "15" And tb5.Text = "aanmerende" Then
            lbTel4.Text = "16"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "15" And tb5.Text <> "aanmerende" And tb5.Text <> "" Then
            ' Hint for step "15": "aanmeren" + "de" spells "aanmerende". Every round-two hint uses
            ' "de".
            pv1.Text = "aanmeren"
            pv2.Text = "de"
            tb5.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "16" And tb6.Text = "doorstappende" Then
            lbTel4.Text = "17"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "16" And tb6.Text <> "doorstappende" And tb6.Text <> "" Then
            ' Hint for step "16": "doorstappen" + "de" spells "doorstappende".
            pv1.Text = "doorstappen"
            pv2.Text = "de"
            tb6.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "17" And tb7.Text = "spelende" Then
            lbTel4.Text = "18"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "17" And tb7.Text <> "spelende" And tb7.Text <> "" Then
            pv1.Text = "spelen"
            pv2.Text = "de"
            tb7.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "18" And tb8.Text = "vertrekkende" Then
            ' A right tb8 moves to "19", whose branches check tb9 against "winnende".
            lbTel4.Text = "19"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "18" And tb8.Text <> "vertrekkende" And tb8.Text <> "" Then
            ' Hint for step "18": "vertrekken" + "de" spells "vertrekkende".
            pv1.Text = "vertrekken"
            pv2.Text = "de"
            tb8.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "19" And tb9.Text = "winnende" Then
            lbTel4.Text = "20"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "19" And tb9.Text <> "winnende" And tb9.Text <> "" Then
            ' Hint for step "19": "winnen" + "de" spells "winnende".
            pv1.Text = "winnen"
            pv2.Text = "de"
            tb9.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "20" And tb10.Text = "genietende" Then
            ' "21" is the last lbTel4 value; no branch tests it.
            lbTel4.Text = "21"
            ' The last right sentence shows goed2 and goedx like the others. The counter now holds
            ' "21", the same end value that lb10a_Click gives lbTel1.
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "20" And tb10.Text <> "genietende" And tb10.Text <> "" Then
            ' Hint for the last sentence: "genieten" + "de" spells "genietende". With tb10 empty
            ' at step "20", no branch of the chain runs.
            pv1.Text = "genieten"
            pv2.Text = "de"
            tb10.BackColor = Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub
End Class
