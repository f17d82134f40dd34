' Checks a Dutch verb-form exercise one gap per click of btVerbeter, comparing one answer box with
' a fixed expected form held as a string literal in each branch. Two step counters drive the walk:
' lbTel5 steps through two passes over tb1a to tb10d, and the lbTel6 branches, tested only when no
' lbTel5 branch fits, walk two more passes over the same boxes with other forms. A right answer
' paints the box LemonChiffon and advances the counter, while a wrong one paints it light sky blue
' and writes the correct form, split across the pv labels. Every click enables Timer80, and
' Timer80_Tick in this class then moves the caret to the first light sky blue box in row order, so
' the caret lands back in a box marked wrong. The pv labels are shared by all wrong branches, and
' each branch changes only the properties it names, so text, alignment, position, size and
' visibility left by one wrong answer can still show after the next.
Imports System.Data.SqlServerCe
Imports System.Math

Partial Public Class werkwoordvormen
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Marks one gap per click. lbTel5 and lbTel6 hold the current step as text. The first branch
    ''' whose counter value and box text fit is the only one that runs. A correct answer paints the
    ''' box, shows goed1 or goed2 with goedx, and moves the counter to the next code. A wrong,
    ''' non-empty answer paints the box, fills the pv labels with the split form, and leaves the
    ''' counter as it was.
    ''' </summary>
    Private Sub btVerbeter_Click(sender As System.Object, e As System.EventArgs) Handles btVerbeter.Click
        ' The timer is started before any check. It therefore runs on every click, including
        ' clicks where the box is empty and nothing is marked.
        Timer80.Enabled = True
        ' Step codes are strings compared with =. So "1" and "11" are different steps, and any
        ' other spelling of a code, such as " 1" or "01", matches nothing and stalls the exercise.
        ' The answer is compared the same way: the whole box text must equal the literal, so a
        ' leading or trailing space counts as wrong. And evaluates both operands, which is
        ' harmless here because both only read Text.
        If lbTel5.Text = "1" And tb1a.Text = "vertelt" Then
            ' Codes encode row and gap. The tens digit is the box row less one and the units digit
            ' is the gap: "1" is tb1a, "2" is tb1b, "11" is tb2a and "21" is tb3a. A correct
            ' answer sets the code of the next gap. So adding or removing a gap also means
            ' changing the successor code written in the branch before it, or the chain skips or
            ' never reaches a box.
            lbTel5.Text = "2"
            ' The colour for a correct answer is set unconditionally. A box that turned blue after
            ' a wrong try is repainted LemonChiffon once it is answered right.
            tb1a.BackColor = System.Drawing.Color.LemonChiffon
            ' Each correct branch picks goed1 or goed2 on its own, and goedx is shown with either.
            ' A wrong answer always shows fout1 with foutx.
            goed1.Visible = True
            ' Nothing in this method sets goed1, goed2, goedx, fout1 or foutx back to hidden.
            ' After a wrong try followed by a right one, this method has therefore made both the
            ' fout labels and the goed labels visible.
            goedx.Visible = True
        ElseIf lbTel5.Text = "1" And tb1a.Text <> "vertelt" And tb1a.Text <> "" Then
            ' This branch is reached only when the box is neither empty nor the expected text. An
            ' empty box matches neither branch of its step, so that click marks nothing and
            ' evaluation runs on into the later branches. The counter is left unchanged, so the
            ' pupil retypes into the same box and the next click checks it again. The split puts
            ' "vertel" in pv2 and "t" in pv3, which together spell the expected "vertelt".
            pv2.Text = "vertel"
            ' The pupil's typed text is never copied into a label. The feedback is the same split
            ' of the expected form whatever wrong text was entered, so "vertel", "vertelde" and
            ' "vertelt " all show vertel + t.
            pv3.Text = "t"
            ' Blue marks a wrong answer. The box keeps its text, so the pupil can edit it before
            ' the next click re-checks it.
            tb1a.BackColor = System.Drawing.Color.LightSkyBlue
            ' The wrong branch leaves lbTel5 as it is. A second click with the same wrong text
            ' lands in this same branch again and writes the same values into the same labels.
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "2" And tb1b.Text = "geloof" Then
            ' This is the last gap of the first row. The code jumps from "2" to "11" rather than
            ' to "3", so the next click checks tb2a.
            lbTel5.Text = "11"
            ' LemonChiffon is neither of the two colours Timer80_Tick scans for. Once a box is
            ' answered right, the tick no longer pulls the caret into it, and the caret goes to
            ' another highlighted box or is not moved.
            tb1b.BackColor = System.Drawing.Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "2" And tb1b.Text <> "geloof" And tb1b.Text <> "" Then
            pv2.Text = "geloof"
            ' pv3 is emptied because this form has no separate ending. Without this, the ending
            ' from an earlier wrong answer would still be drawn after "geloof".
            pv3.Text = ""
            tb1b.BackColor = System.Drawing.Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "11" And tb2a.Text = "aanbelde" Then
            ' The counter is changed inside the If…ElseIf chain, so the branch for "12" is not
            ' tested again on this click. The new step is checked only on the next click, after
            ' the pupil has typed into tb2b. Each correct click therefore advances exactly one
            ' gap.
            lbTel5.Text = "12"
            tb2a.BackColor = System.Drawing.Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "11" And tb2a.Text <> "aanbelde" And tb2a.Text <> "" Then
            ' Nothing in this method puts pv2's alignment or pv3's position back. Later wrong
            ' answers therefore draw with this layout unless they set their own, or the layout is
            ' reset before they are shown.
            pv2.TextAlign = ContentAlignment.MiddleLeft
            ' pv3 is moved to x=188 so the ending follows the left-aligned stem "bel". With pv1
            ' holding "aan", the split reads aan + bel + de for "aanbelde".
            pv3.Location = New Point(188, 5)
            ' pv1 holds the part written before the stem. It is set only by branches whose split
            ' has such a part, such as "aan", "uit", "toe", "terug" or "ge". Nothing in this
            ' method empties it, so a later wrong answer without one still shows the last pv1
            ' text.
            pv1.Text = "aan"
            pv2.Text = "bel"
            pv3.Text = "de"
            tb2a.BackColor = System.Drawing.Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "12" And tb2b.Text = "stopte" Then
            lbTel5.Text = "21"
            tb2b.BackColor = System.Drawing.Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "12" And tb2b.Text <> "stopte" And tb2b.Text <> "" Then
            pv2.Text = "stop"
            ' pv3 carries a whole ending as one unit. Across this method it holds "t", "d", "e",
            ' "te", "de", "en" or "den", or is emptied where the form has no separate ending.
            pv3.Text = "te"
            tb2b.BackColor = System.Drawing.Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "21" And tb3a.Text = "vochten" Then
            lbTel5.Text = "22"
            tb3a.BackColor = System.Drawing.Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "21" And tb3a.Text <> "vochten" And tb3a.Text <> "" Then
            ' For a vowel change, pv0 holds the vowel of the asked form and pv2 holds the stem
            ' with the replaced vowel in brackets. Here "o", "v(e)cht" and "en" stand for
            ' "vochten".
            pv0.Text = "o"
            ' pv0 is written only by branches that show a changed vowel or vowel group. No branch
            ' clears it, so its text stays on show through later wrong answers until another
            ' vowel-change branch overwrites it.
            pv2.Text = "v(e)cht"
            pv3.Text = "en"
            tb3a.BackColor = System.Drawing.Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "22" And tb3b.Text = "kregen" Then
            lbTel5.Text = "31"
            tb3b.BackColor = System.Drawing.Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "22" And tb3b.Text <> "kregen" And tb3b.Text <> "" Then
            ' Here pv0 itself contains a bracket, "e(e)", while pv2 holds "kr(ij)g". With "en" in
            ' pv3 the labels stand for "kregen".
            pv0.Text = "e(e)"
            pv2.Text = "kr(ij)g"
            pv3.Text = "en"
            tb3b.BackColor = System.Drawing.Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "31" And tb4a.Text = "wachtende" Then
            ' Row 4 has three gaps in the first lbTel5 pass, coded "31", "32" and "33". The code
            ' steps within the row here, and only the correct answer under "33" jumps on to "41".
            lbTel5.Text = "32"
            tb4a.BackColor = System.Drawing.Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "31" And tb4a.Text <> "wachtende" And tb4a.Text <> "" Then
            ' For a participle used as an adjective, pv2 holds the full infinitive rather than a
            ' stem. wachten + de gives "wachtende", and the same pattern recurs for "verliezende",
            ' "beslissende" and "vechtende".
            pv2.Text = "wachten"
            pv3.Text = "de"
            tb4a.BackColor = System.Drawing.Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "32" And tb4b.Text = "hebben" Then
            lbTel5.Text = "33"
            tb4b.BackColor = System.Drawing.Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "32" And tb4b.Text <> "hebben" And tb4b.Text <> "" Then
            ' The "hebben" split right-aligns pv2 at x=131 and shows pv4 at x=382 with the second
            ' "b", so heb + b + en reads as "hebben". The same settings recur at every "hebben"
            ' gap. pv4 is made visible here and nothing in this method hides it again.
            pv2.TextAlign = ContentAlignment.MiddleRight
            ' With right alignment, "heb" is drawn against the right edge of pv2, so the text ends
            ' where pv2 ends. Only the left edge is set here; pv2's width is not changed by this
            ' method.
            pv2.Location = New Point(131, 5)
            pv4.Location = New Point(382, 5)
            pv4.Visible = True
            pv2.Text = "heb"
            pv4.Text = "b"
            pv3.Text = "en"
            tb4b.BackColor = System.Drawing.Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "33" And tb4c.Text = "uitgekeken" Then
            ' "33" is the last gap of row 4 in this pass, so a right answer in tb4c moves to "41",
            ' the first gap of row 5. tb4d and tb4e are not checked in the first pass.
            lbTel5.Text = "41"
            tb4c.BackColor = System.Drawing.Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "33" And tb4c.Text <> "uitgekeken" And tb4c.Text <> "" Then
            pv2.Location = New System.Drawing.Point(198, 5)
            pv2.TextAlign = ContentAlignment.MiddleLeft
            pv2.Location = New Point(187, 5)
            ' With pv2 left-aligned from x=187, pv3's x is chosen by hand to follow the width of
            ' the stem. It is 247 here for "k(ij)k", 253 for "lo(o)p", 254 for "brand", 242 for
            ' "juich", 251 for "v(i)nd" and 229 for "stel". A new stem of a different length needs
            ' its own value, or the ending overlaps or drifts from it.
            pv3.Location = New Point(247, 5)
            ' pv5 holds the "ge" placed between the separable part and the stem. The labels
            ' therefore read uit + ge + k(ij)k + en, with pv0 giving the vowel "e(e)" of
            ' "uitgekeken".
            pv5.Visible = True
            pv0.Text = "e(e)"
            pv1.Text = "uit"
            pv5.Text = "ge"
            pv2.Text = "k(ij)k"
            pv3.Text = "en"
            tb4c.BackColor = System.Drawing.Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "41" And tb5a.Text = "verliezende" Then
            lbTel5.Text = "42"
            tb5a.BackColor = System.Drawing.Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "41" And tb5a.Text <> "verliezende" And tb5a.Text <> "" Then
            pv2.Text = "verliezen"
            pv3.Text = "de"
            tb5a.BackColor = System.Drawing.Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "42" And tb5b.Text = "heeft" Then
            ' Row 5 has four gaps in this pass. The codes "41" to "44" check tb5a to tb5d in
            ' order, and only "44" jumps to "51".
            lbTel5.Text = "43"
            tb5b.BackColor = System.Drawing.Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "42" And tb5b.Text <> "heeft" And tb5b.Text <> "" Then
            ' The whole form goes into pv2 and the ending is cleared, so "heeft" is shown unsplit.
            pv2.Text = "heeft"
            pv3.Text = ""
            tb5b.BackColor = System.Drawing.Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "43" And tb5c.Text = "beslissende" Then
            lbTel5.Text = "44"
            tb5c.BackColor = System.Drawing.Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "43" And tb5c.Text <> "beslissende" And tb5c.Text <> "" Then
            pv2.Text = "beslissen"
            pv3.Text = "de"
            tb5c.BackColor = System.Drawing.Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "44" And tb5d.Text = "verloren" Then
            ' "44" closes row 5, so the next code is "51", which checks tb6a.
            lbTel5.Text = "51"
            tb5d.BackColor = System.Drawing.Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "44" And tb5d.Text <> "verloren" And tb5d.Text <> "" Then
            ' pv0 can hold more than a single vowel. "or" here, with pv2 "verl(ies)" and pv3 "en",
            ' stands for "verloren".
            pv0.Text = "or"
            pv2.Text = "verl(ies)"
            pv3.Text = "en"
            tb5d.BackColor = System.Drawing.Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "51" And tb6a.Text = "blaffend" Then
            lbTel5.Text = "52"
            tb6a.BackColor = System.Drawing.Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "51" And tb6a.Text <> "blaffend" And tb6a.Text <> "" Then
            ' The present participle splits as infinitive plus "d": blaffen + d gives "blaffend".
            ' Compare "wachtende", where pv3 holds "de" after the infinitive instead.
            pv2.Text = "blaffen"
            pv3.Text = "d"
            tb6a.BackColor = System.Drawing.Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "52" And tb6b.Text = "komt" Then
            lbTel5.Text = "53"
            tb6b.BackColor = System.Drawing.Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "52" And tb6b.Text <> "komt" And tb6b.Text <> "" Then
            pv2.Text = "kom"
            pv3.Text = "t"
            tb6b.BackColor = System.Drawing.Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "53" And tb6c.Text = "kwispelend" Then
            ' Row 6 has four gaps in this pass, so "53" moves to "54", not to "61".
            lbTel5.Text = "54"
            tb6c.BackColor = System.Drawing.Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "53" And tb6c.Text <> "kwispelend" And tb6c.Text <> "" Then
            pv2.Text = "kwispelen"
            pv3.Text = "d"
            tb6c.BackColor = System.Drawing.Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "54" And tb6d.Text = "toegelopen" Then
            ' "54" closes row 6, and the next code, "61", checks tb7a.
            lbTel5.Text = "61"
            tb6d.BackColor = System.Drawing.Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "54" And tb6d.Text <> "toegelopen" And tb6d.Text <> "" Then
            ' Alignment, both positions and pv5's visibility are all set in this branch, so pv2,
            ' pv3 and pv5 look the same whatever wrong answer came before. pv0 and pv4 are not
            ' touched and keep their earlier state.
            pv2.TextAlign = ContentAlignment.MiddleLeft
            pv2.Location = New Point(187, 5)
            pv3.Location = New Point(253, 5)
            pv5.Visible = True
            pv1.Text = "toe"
            pv5.Text = "ge"
            pv2.Text = "lo(o)p"
            pv3.Text = "en"
            tb6d.BackColor = System.Drawing.Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "61" And tb7a.Text = "kijkt" Then
            ' Row 7 has only two gaps in this pass, so "62" is its last code.
            lbTel5.Text = "62"
            tb7a.BackColor = System.Drawing.Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "61" And tb7a.Text <> "kijkt" And tb7a.Text <> "" Then
            pv2.Text = "kijk"
            pv3.Text = "t"
            tb7a.BackColor = System.Drawing.Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "62" And tb7b.Text = "antwoordt" Then
            ' "62" closes row 7, and the next code, "71", checks tb8a.
            lbTel5.Text = "71"
            tb7b.BackColor = System.Drawing.Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "62" And tb7b.Text <> "antwoordt" And tb7b.Text <> "" Then
            ' Typing "antwoord" without the final t fails the exact comparison with "antwoordt",
            ' lands in this branch, and shows antwoord + t in pv2 and pv3.
            pv2.Text = "antwoord"
            pv3.Text = "t"
            tb7b.BackColor = System.Drawing.Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "71" And tb8a.Text = "bewonderde" Then
            lbTel5.Text = "72"
            tb8a.BackColor = System.Drawing.Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "71" And tb8a.Text <> "bewonderde" And tb8a.Text <> "" Then
            pv2.Text = "bewonder"
            pv3.Text = "de"
            tb8a.BackColor = System.Drawing.Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "72" And tb8b.Text = "heeft" Then
            ' tb8b expects lower-case "heeft" here, while tb9a further on expects "Heeft". Each
            ' branch compares against its own literal.
            lbTel5.Text = "73"
            tb8b.BackColor = System.Drawing.Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "72" And tb8b.Text <> "heeft" And tb8b.Text <> "" Then
            pv2.Text = "heeft"
            pv3.Text = ""
            tb8b.BackColor = System.Drawing.Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "73" And tb8c.Text = "vechtende" Then
            lbTel5.Text = "74"
            tb8c.BackColor = System.Drawing.Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "73" And tb8c.Text <> "vechtende" And tb8c.Text <> "" Then
            pv2.Text = "vechten"
            pv3.Text = "de"
            tb8c.BackColor = System.Drawing.Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "74" And tb8d.Text = "berispt" Then
            ' Row 8 has four gaps in this pass, coded "71" to "74". "74" is the last, so the code
            ' moves to "81".
            lbTel5.Text = "81"
            tb8d.BackColor = System.Drawing.Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "74" And tb8d.Text <> "berispt" And tb8d.Text <> "" Then
            pv2.Text = "berisp"
            pv3.Text = "t"
            tb8d.BackColor = System.Drawing.Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "81" And tb9a.Text = "Heeft" Then
            ' The expected text starts with a capital. With Visual Basic's default Option Compare
            ' Binary, = compares case-sensitively, so "heeft" typed here does not match and takes
            ' the wrong branch below.
            lbTel5.Text = "82"
            tb9a.BackColor = System.Drawing.Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "81" And tb9a.Text <> "Heeft" And tb9a.Text <> "" Then
            ' Only pv2 is set here. pv3 and the other labels keep whatever an earlier wrong answer
            ' left in them.
            pv2.Text = "Heeft"
            tb9a.BackColor = System.Drawing.Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "82" And tb9b.Text = "lachende" Then
            lbTel5.Text = "83"
            tb9b.BackColor = System.Drawing.Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "82" And tb9b.Text <> "lachende" And tb9b.Text <> "" Then
            pv2.Text = "lachen"
            pv3.Text = "de"
            tb9b.BackColor = System.Drawing.Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "83" And tb9c.Text = "stralend" Then
            lbTel5.Text = "84"
            tb9c.BackColor = System.Drawing.Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "83" And tb9c.Text <> "stralend" And tb9c.Text <> "" Then
            pv2.Text = "stralen"
            pv3.Text = "d"
            tb9c.BackColor = System.Drawing.Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "84" And tb9d.Text = "voorspeld" Then
            ' "84" closes row 9 after four gaps. tb9e is not checked in the first lbTel5 pass and
            ' is first read under "185".
            lbTel5.Text = "91"
            tb9d.BackColor = System.Drawing.Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "84" And tb9d.Text <> "voorspeld" And tb9d.Text <> "" Then
            pv2.Text = "voorspel"
            pv3.Text = "d"
            tb9d.BackColor = System.Drawing.Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "91" And tb10a.Text = "doet" Then
            lbTel5.Text = "92"
            tb10a.BackColor = System.Drawing.Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "91" And tb10a.Text <> "doet" And tb10a.Text <> "" Then
            pv2.Text = "doe"
            pv3.Text = "t"
            tb10a.BackColor = System.Drawing.Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "92" And tb10b.Text = "verdient" Then
            lbTel5.Text = "93"
            tb10b.BackColor = System.Drawing.Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "92" And tb10b.Text <> "verdient" And tb10b.Text <> "" Then
            pv2.Text = "verdien"
            pv3.Text = "t"
            tb10b.BackColor = System.Drawing.Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "93" And tb10c.Text = "vind" Then
            ' "93" is the last gap of the tenth row. The next code, "101", starts a second pass
            ' over the same boxes.
            lbTel5.Text = "101"
            tb10c.BackColor = System.Drawing.Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "93" And tb10c.Text <> "vind" And tb10c.Text <> "" Then
            ' The expected "vind" has no ending, so the whole form goes in pv2 and pv3 is emptied.
            ' The "verdient" branch just above puts "t" in pv3 instead.
            pv2.Text = "vind"
            pv3.Text = ""
            tb10c.BackColor = System.Drawing.Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "101" And tb1a.Text = "Dacht" Then
            ' The second pass reads tb1a again with a new expected form. Whatever tb1a holds when
            ' the code becomes "101" is judged on the next click, so text left from the first pass
            ' counts as wrong unless it has been replaced.
            lbTel5.Text = "102"
            tb1a.BackColor = System.Drawing.Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "101" And tb1a.Text <> "Dacht" And tb1a.Text <> "" Then
            ' "D(enk)" with pv0 "acht" shows the form built on a different stem. pv3 is cleared
            ' because there is no separate ending.
            pv0.Text = "acht"
            pv2.Text = "D(enk)"
            pv3.Text = ""
            tb1a.BackColor = System.Drawing.Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "102" And tb1b.Text = "vermoedde" Then
            ' In the three-digit codes the leading 1 marks the second pass, and the last two
            ' digits follow the same row and gap rule. "103" is row 1 gap c, "123" is tb3c and
            ' "185" is tb9e.
            lbTel5.Text = "103"
            tb1b.BackColor = System.Drawing.Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "102" And tb1b.Text <> "vermoedde" And tb1b.Text <> "" Then
            pv2.Text = "vermoed"
            pv3.Text = "de"
            tb1b.BackColor = System.Drawing.Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "103" And tb1c.Text = "deed" Then
            ' Row 1 has three gaps in the second pass, tb1a to tb1c, so "103" jumps to "111".
            lbTel5.Text = "111"
            tb1c.BackColor = System.Drawing.Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "103" And tb1c.Text <> "deed" And tb1c.Text <> "" Then
            ' No ending is set in this branch, so pv3 keeps whatever ending an earlier wrong
            ' answer left there. pv0 "eed" and pv2 "d(oe)" stand for "deed".
            pv0.Text = "eed"
            pv2.Text = "d(oe)"
            tb1c.BackColor = System.Drawing.Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "111" And tb2a.Text = "hebben" Then
            lbTel5.Text = "112"
            tb2a.BackColor = System.Drawing.Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "111" And tb2a.Text <> "hebben" And tb2a.Text <> "" Then
            pv2.TextAlign = ContentAlignment.MiddleRight
            pv2.Location = New Point(131, 5)
            pv4.Location = New Point(382, 5)
            pv4.Visible = True
            pv2.Text = "heb"
            pv4.Text = "b"
            pv3.Text = "en"
            tb2a.BackColor = System.Drawing.Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "112" And tb2b.Text = "huilend" Then
            lbTel5.Text = "113"
            tb2b.BackColor = System.Drawing.Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "112" And tb2b.Text <> "huilend" And tb2b.Text <> "" Then
            pv2.Text = "huilen"
            pv3.Text = "d"
            tb2b.BackColor = System.Drawing.Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "113" And tb2c.Text = "uitgebrande" Then
            ' Row 2 has four gaps in the second pass. tb2c and tb2d are checked under "113" and
            ' "114" before the jump to "121".
            lbTel5.Text = "114"
            tb2c.BackColor = System.Drawing.Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "113" And tb2c.Text <> "uitgebrande" And tb2c.Text <> "" Then
            pv2.TextAlign = ContentAlignment.MiddleLeft
            pv2.Location = New Point(187, 5)
            pv3.Location = New Point(254, 5)
            pv5.Visible = True
            ' The split reads uit + ge + brand + e for "uitgebrande". The ending in pv3 is the
            ' single letter "e".
            pv1.Text = "uit"
            pv5.Text = "ge"
            pv2.Text = "brand"
            pv3.Text = "e"
            tb2c.BackColor = System.Drawing.Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "114" And tb2d.Text = "gekeken" Then
            ' "114" closes row 2, and the next code, "121", checks tb3a.
            lbTel5.Text = "121"
            tb2d.BackColor = System.Drawing.Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "114" And tb2d.Text <> "gekeken" And tb2d.Text <> "" Then
            pv2.TextAlign = ContentAlignment.MiddleLeft
            ' Only pv3 moves here, to x=205. pv1 holds "ge" and the stem "k(ij)k" follows it. pv5
            ' is not used because the form has no separable part.
            pv3.Location = New Point(205, 5)
            pv0.Text = "e(e)"
            pv1.Text = "ge"
            pv2.Text = "k(ij)k"
            pv3.Text = "en"
            tb2d.BackColor = System.Drawing.Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "121" And tb3a.Text = "hebben" Then
            lbTel5.Text = "122"
            tb3a.BackColor = System.Drawing.Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "121" And tb3a.Text <> "hebben" And tb3a.Text <> "" Then
            pv2.TextAlign = ContentAlignment.MiddleRight
            pv2.Location = New Point(131, 5)
            pv4.Location = New Point(382, 5)
            pv4.Visible = True
            pv2.Text = "heb"
            pv4.Text = "b"
            pv3.Text = "en"
            tb3a.BackColor = System.Drawing.Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "122" And tb3b.Text = "joelend" Then
            lbTel5.Text = "123"
            tb3b.BackColor = System.Drawing.Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "122" And tb3b.Text <> "joelend" And tb3b.Text <> "" Then
            pv2.Text = "joelen"
            pv3.Text = "d"
            tb3b.BackColor = System.Drawing.Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "123" And tb3c.Text = "neerdwarrelende" Then
            ' Row 3 has four gaps in the second pass, so tb3d is checked under "124" before the
            ' code moves on.
            lbTel5.Text = "124"
            tb3c.BackColor = System.Drawing.Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "123" And tb3c.Text <> "neerdwarrelende" And tb3c.Text <> "" Then
            pv2.Text = "neerdwarrelen"
            pv3.Text = "de"
            tb3c.BackColor = System.Drawing.Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "124" And tb3d.Text = "gespeeld" Then
            ' "124" closes row 3, and the next code, "131", checks tb4a.
            lbTel5.Text = "131"
            tb3d.BackColor = System.Drawing.Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "124" And tb3d.Text <> "gespeeld" And tb3d.Text <> "" Then
            pv2.TextAlign = ContentAlignment.MiddleLeft
            ' pv2 is not moved in this branch. pv3 at x=212 places the "d" after "speel" only when
            ' pv2 starts where the separable branches put it, x=187, so this branch depends on
            ' pv2's current position.
            pv3.Location = New Point(212, 5)
            pv1.Text = "ge"
            pv2.Text = "speel"
            pv3.Text = "d"
            tb3d.BackColor = System.Drawing.Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "131" And tb4a.Text = "lachte" Then
            lbTel5.Text = "132"
            tb4a.BackColor = System.Drawing.Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "131" And tb4a.Text <> "lachte" And tb4a.Text <> "" Then
            ' lach + te gives "lachte". The rows that follow use the same stem plus "te" split for
            ' "juichte" and "danste".
            pv2.Text = "lach"
            pv3.Text = "te"
            tb4a.BackColor = System.Drawing.Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "132" And tb4b.Text = "juichte" Then
            lbTel5.Text = "133"
            tb4b.BackColor = System.Drawing.Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "132" And tb4b.Text <> "juichte" And tb4b.Text <> "" Then
            pv2.Text = "juich"
            pv3.Text = "te"
            tb4b.BackColor = System.Drawing.Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "133" And tb4c.Text = "danste" Then
            lbTel5.Text = "134"
            tb4c.BackColor = System.Drawing.Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "133" And tb4c.Text <> "danste" And tb4c.Text <> "" Then
            pv2.Text = "dans"
            pv3.Text = "te"
            tb4c.BackColor = System.Drawing.Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "134" And tb4d.Text = "zong" Then
            ' Row 4 has four gaps in the second pass, one more than in the first. tb4e is still
            ' not read by lbTel5 and is first checked under lbTel6 "135".
            lbTel5.Text = "141"
            tb4d.BackColor = System.Drawing.Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "134" And tb4d.Text <> "zong" And tb4d.Text <> "" Then
            ' pv2 is set before pv0 here, unlike most branches. The order makes no difference
            ' because the two labels are independent.
            pv2.Text = "z(i)ng"
            pv0.Text = "o"
            tb4d.BackColor = System.Drawing.Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "141" And tb5a.Text = "zaten" Then
            ' This row has a single gap, so a correct answer moves straight from "141" to "151".
            lbTel5.Text = "151"
            tb5a.BackColor = System.Drawing.Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "141" And tb5a.Text <> "zaten" And tb5a.Text <> "" Then
            ' pv0 "a", pv2 "z(i)t" and pv3 "en" stand for "zaten". The bracketed "i" marks the
            ' vowel of the stem that the pv0 vowel replaces.
            pv0.Text = "a"
            pv2.Text = "z(i)t"
            pv3.Text = "en"
            tb5a.BackColor = System.Drawing.Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "151" And tb6a.Text = "voetballende" Then
            ' "151" checks tb6a, and a right answer here moves to "152", the second gap of row 6.
            lbTel5.Text = "152"
            tb6a.BackColor = System.Drawing.Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "151" And tb6a.Text <> "voetballende" And tb6a.Text <> "" Then
            pv2.Text = "voetballen"
            pv3.Text = "de"
            tb6a.BackColor = System.Drawing.Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "152" And tb6b.Text = "heeft" Then
            lbTel5.Text = "153"
            tb6b.BackColor = System.Drawing.Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "152" And tb6b.Text <> "heeft" And tb6b.Text <> "" Then
            pv2.Text = "heeft"
            pv3.Text = ""
            tb6b.BackColor = System.Drawing.Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "153" And tb6c.Text = "snurkend" Then
            lbTel5.Text = "154"
            tb6c.BackColor = System.Drawing.Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "153" And tb6c.Text <> "snurkend" And tb6c.Text <> "" Then
            pv2.Text = "snurken"
            pv3.Text = "d"
            tb6c.BackColor = System.Drawing.Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "154" And tb6d.Text = "geslapen" Then
            ' Row 6 has four gaps in the second pass, and "154" closes it. The next code, "161",
            ' checks tb7a.
            lbTel5.Text = "161"
            tb6d.BackColor = System.Drawing.Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "154" And tb6d.Text <> "geslapen" And tb6d.Text <> "" Then
            pv2.TextAlign = ContentAlignment.MiddleLeft
            ' Only pv3 moves here, to x=228, after ge + "sla(a)p". pv2 keeps its current position,
            ' as in the other "ge" splits without a separable part.
            pv3.Location = New Point(228, 5)
            pv1.Text = "ge"
            pv2.Text = "sla(a)p"
            pv3.Text = "en"
            tb6d.BackColor = System.Drawing.Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "161" And tb7a.Text = "schaatsend" Then
            ' Row 7 has four gaps in this pass, tb7a to tb7d, coded "161" to "164".
            lbTel5.Text = "162"
            tb7a.BackColor = System.Drawing.Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "161" And tb7a.Text <> "schaatsend" And tb7a.Text <> "" Then
            pv2.Text = "schaatsen"
            pv3.Text = "d"
            tb7a.BackColor = System.Drawing.Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "162" And tb7b.Text = "werd" Then
            lbTel5.Text = "163"
            tb7b.BackColor = System.Drawing.Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "162" And tb7b.Text <> "werd" And tb7b.Text <> "" Then
            ' No ending is set here, so pv3 keeps whatever text it held before. pv2 "w(o)rd" with
            ' pv0 "e" stands for "werd".
            pv2.Text = "w(o)rd"
            pv0.Text = "e"
            tb7b.BackColor = System.Drawing.Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "163" And tb7c.Text = "bewonderend" Then
            lbTel5.Text = "164"
            tb7c.BackColor = System.Drawing.Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "163" And tb7c.Text <> "bewonderend" And tb7c.Text <> "" Then
            pv2.Text = "bewonderen"
            pv3.Text = "d"
            tb7c.BackColor = System.Drawing.Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "164" And tb7d.Text = "toegejuicht" Then
            ' "164" closes row 7, and the next code, "171", checks tb8a.
            lbTel5.Text = "171"
            tb7d.BackColor = System.Drawing.Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "164" And tb7d.Text <> "toegejuicht" And tb7d.Text <> "" Then
            pv2.TextAlign = ContentAlignment.MiddleLeft
            pv2.Location = New Point(187, 5)
            ' pv3 goes to x=242, the value chosen for "juich", so the single "t" follows the stem.
            ' The labels read toe + ge + juich + t for "toegejuicht".
            pv3.Location = New Point(242, 5)
            pv5.Visible = True
            pv1.Text = "toe"
            pv5.Text = "ge"
            pv2.Text = "juich"
            pv3.Text = "t"
            tb7d.BackColor = System.Drawing.Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "171" And tb8a.Text = "begreep" Then
            lbTel5.Text = "172"
            tb8a.BackColor = System.Drawing.Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "171" And tb8a.Text <> "begreep" And tb8a.Text <> "" Then
            ' pv2 "begr(ij)p" with pv0 "ee" stands for "begreep". pv3 is not set and keeps its
            ' earlier text.
            pv2.Text = "begr(ij)p"
            pv0.Text = "ee"
            tb8a.BackColor = System.Drawing.Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "172" And tb8b.Text = "kende" Then
            ' Row 8 has only two gaps in the second pass, so "172" jumps straight to "181".
            lbTel5.Text = "181"
            tb8b.BackColor = System.Drawing.Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "172" And tb8b.Text <> "kende" And tb8b.Text <> "" Then
            pv2.Text = "ken"
            pv3.Text = "de"
            tb8b.BackColor = System.Drawing.Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "181" And tb9a.Text = "Zoenend" Then
            ' As with "Heeft" in the first pass, the expected text is capitalised, so only an
            ' exact match, including the capital Z, takes this branch.
            lbTel5.Text = "182"
            tb9a.BackColor = System.Drawing.Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "181" And tb9a.Text <> "Zoenend" And tb9a.Text <> "" Then
            pv2.Text = "Zoenen"
            pv3.Text = "d"
            tb9a.BackColor = System.Drawing.Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "182" And tb9b.Text = "heeft" Then
            lbTel5.Text = "183"
            tb9b.BackColor = System.Drawing.Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "182" And tb9b.Text <> "heeft" And tb9b.Text <> "" Then
            pv2.Text = "heeft"
            pv3.Text = ""
            tb9b.BackColor = System.Drawing.Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "183" And tb9c.Text = "glunderende" Then
            lbTel5.Text = "184"
            tb9c.BackColor = System.Drawing.Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "183" And tb9c.Text <> "glunderende" And tb9c.Text <> "" Then
            pv2.Text = "glunderen"
            pv3.Text = "de"
            tb9c.BackColor = System.Drawing.Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "184" And tb9d.Text = "glimlachend" Then
            ' "184" is followed by "185" because row 9 has a fifth gap here. This is the only
            ' place where lbTel5 reads tb9e.
            lbTel5.Text = "185"
            tb9d.BackColor = System.Drawing.Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "184" And tb9d.Text <> "glimlachend" And tb9d.Text <> "" Then
            pv2.Text = "glimlachen"
            pv3.Text = "d"
            tb9d.BackColor = System.Drawing.Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "185" And tb9e.Text = "verwelkomd" Then
            ' This row has five gaps, so tb9e is checked under "185" before the jump to "191".
            lbTel5.Text = "191"
            tb9e.BackColor = System.Drawing.Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "185" And tb9e.Text <> "verwelkomd" And tb9e.Text <> "" Then
            pv2.Text = "verwelkom"
            pv3.Text = "d"
            tb9e.BackColor = System.Drawing.Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "191" And tb10a.Text = "zingende" Then
            ' Row 10 has four gaps in the second pass, tb10a to tb10d, coded "191" to "194".
            lbTel5.Text = "192"
            tb10a.BackColor = System.Drawing.Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "191" And tb10a.Text <> "zingende" And tb10a.Text <> "" Then
            pv2.Text = "zingen"
            pv3.Text = "de"
            tb10a.BackColor = System.Drawing.Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "192" And tb10b.Text = "is" Then
            lbTel5.Text = "193"
            tb10b.BackColor = System.Drawing.Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "192" And tb10b.Text <> "is" And tb10b.Text <> "" Then
            ' "is" has no split, so the whole form goes in pv2 and pv3 is emptied so that no old
            ' ending is drawn after it.
            pv2.Text = "is"
            pv3.Text = ""
            tb10b.BackColor = System.Drawing.Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "193" And tb10c.Text = "verhuisd" Then
            lbTel5.Text = "194"
            tb10c.BackColor = System.Drawing.Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "193" And tb10c.Text <> "verhuisd" And tb10c.Text <> "" Then
            ' verhuis + d gives "verhuisd". The earlier "voorspeld" and "verwelkomd" use the same
            ' stem plus "d" split.
            pv2.Text = "verhuis"
            pv3.Text = "d"
            tb10c.BackColor = System.Drawing.Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "194" And tb10d.Text = "bruisende" Then
            ' "200" appears in no lbTel5 branch. Once it is set, lbTel5 never matches again and
            ' every click falls through to the lbTel6 branches below.
            lbTel5.Text = "200"
            tb10d.BackColor = System.Drawing.Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "194" And tb10d.Text <> "bruisende" And tb10d.Text <> "" Then
            pv2.Text = "bruisen"
            pv3.Text = "de"
            tb10d.BackColor = System.Drawing.Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel6.Text = "1" And tb1a.Text = "blijven" Then
            ' The lbTel6 chain runs only when no lbTel5 branch fits. For example, with lbTel5 at
            ' "2" and tb1b empty, no lbTel5 branch fits, so if lbTel6 holds "1" and tb1a has text,
            ' tb1a is judged against "blijven" on this click. The lbTel5 chain covers 65 gaps (30
            ' and 35) and this chain covers 60 (28 and 32), each with one right and one wrong
            ' branch.
            lbTel6.Text = "2"
            tb1a.BackColor = System.Drawing.Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "1" And tb1a.Text <> "blijven" And tb1a.Text <> "" Then
            pv2.TextAlign = ContentAlignment.MiddleRight
            pv4.Visible = True
            pv2.Location = New Point(131, 5)
            pv4.Location = New Point(382, 5)
            ' "blij(f)" uses the "hebben" layout. pv2 is right-aligned at x=131 and pv4 at x=382
            ' carries the "v", which with "en" spells "blijven".
            pv2.Text = "blij(f)"
            pv4.Text = "v"
            pv3.Text = "en"
            tb1a.BackColor = System.Drawing.Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel6.Text = "2" And tb1b.Text = "schijnt" Then
            ' lbTel6 uses the same row and gap codes as lbTel5. Row 1 has two gaps in this pass,
            ' so "2" jumps to "11", which checks tb2a.
            lbTel6.Text = "11"
            tb1b.BackColor = System.Drawing.Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "2" And tb1b.Text <> "schijnt" And tb1b.Text <> "" Then
            pv2.Text = "schijn"
            pv3.Text = "t"
            tb1b.BackColor = System.Drawing.Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel6.Text = "11" And tb2a.Text = "kleedden" Then
            lbTel6.Text = "12"
            tb2a.BackColor = System.Drawing.Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "11" And tb2a.Text <> "kleedden" And tb2a.Text <> "" Then
            ' The ending here is "den", not "de", so kleed + den spells the plural "kleedden".
            pv2.Text = "kleed"
            pv3.Text = "den"
            tb2a.BackColor = System.Drawing.Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel6.Text = "12" And tb2b.Text = "vroor" Then
            ' Row 2 has two gaps in this pass, and the next code, "21", checks tb3a.
            lbTel6.Text = "21"
            tb2b.BackColor = System.Drawing.Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "12" And tb2b.Text <> "vroor" And tb2b.Text <> "" Then
            ' "vr(ies)" with pv0 "oor" and no ending set here stands for "vroor".
            pv2.Text = "vr(ies)"
            pv0.Text = "oor"
            tb2b.BackColor = System.Drawing.Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel6.Text = "21" And tb3a.Text = "tekenende" Then
            ' Row 3 has four gaps in this lbTel6 pass, coded "21" to "24", unlike the two gaps of
            ' row 3 in the first lbTel5 pass.
            lbTel6.Text = "22"
            tb3a.BackColor = System.Drawing.Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "21" And tb3a.Text <> "tekenende" And tb3a.Text <> "" Then
            pv2.Text = "tekenen"
            pv3.Text = "de"
            tb3a.BackColor = System.Drawing.Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel6.Text = "22" And tb3b.Text = "verbrande" Then
            lbTel6.Text = "23"
            tb3b.BackColor = System.Drawing.Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "22" And tb3b.Text <> "verbrande" And tb3b.Text <> "" Then
            ' verbrand + e gives "verbrande". Compare "uitgebrande" at lbTel5 "113", where the
            ' same ending "e" follows "brand".
            pv2.Text = "verbrand"
            pv3.Text = "e"
            tb3b.BackColor = System.Drawing.Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel6.Text = "23" And tb3c.Text = "is" Then
            lbTel6.Text = "24"
            tb3c.BackColor = System.Drawing.Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "23" And tb3c.Text <> "is" And tb3c.Text <> "" Then
            ' Only pv2 is set here. Unlike the "is" branch under lbTel5 "192", pv3 is not emptied,
            ' so an ending from an earlier wrong answer is still drawn after "is".
            pv2.Text = "is"
            tb3c.BackColor = System.Drawing.Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel6.Text = "24" And tb3d.Text = "genezen" Then
            ' "24" closes row 3, and the next code, "31", checks tb4a.
            lbTel6.Text = "31"
            tb3d.BackColor = System.Drawing.Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "24" And tb3d.Text <> "genezen" And tb3d.Text <> "" Then
            pv2.TextAlign = ContentAlignment.MiddleRight
            pv4.Visible = True
            pv2.Location = New Point(131, 5)
            pv4.Location = New Point(382, 5)
            ' Same layout as "blijven": "gene(e)s" with pv4 "z" and pv3 "en" stand for "genezen".
            pv2.Text = "gene(e)s"
            pv4.Text = "z"
            pv3.Text = "en"
            tb3d.BackColor = System.Drawing.Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel6.Text = "31" And tb4a.Text = "glimmende" Then
            lbTel6.Text = "32"
            tb4a.BackColor = System.Drawing.Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "31" And tb4a.Text <> "glimmende" And tb4a.Text <> "" Then
            pv2.Text = "glimmen"
            pv3.Text = "de"
            tb4a.BackColor = System.Drawing.Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel6.Text = "32" And tb4b.Text = "werd" Then
            lbTel6.Text = "33"
            tb4b.BackColor = System.Drawing.Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "32" And tb4b.Text <> "werd" And tb4b.Text <> "" Then
            pv2.Text = "w(o)rd"
            pv0.Text = "e"
            tb4b.BackColor = System.Drawing.Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel6.Text = "33" And tb4c.Text = "beschadigd" Then
            lbTel6.Text = "34"
            tb4c.BackColor = System.Drawing.Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "33" And tb4c.Text <> "beschadigd" And tb4c.Text <> "" Then
            pv2.Text = "beschadig"
            pv3.Text = "d"
            tb4c.BackColor = System.Drawing.Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel6.Text = "34" And tb4d.Text = "teruggevonden" Then
            ' Row 4 has four gaps in this pass, so "34" is its last code and "41" follows.
            lbTel6.Text = "41"
            tb4d.BackColor = System.Drawing.Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "34" And tb4d.Text <> "teruggevonden" And tb4d.Text <> "" Then
            pv2.TextAlign = ContentAlignment.MiddleLeft
            pv2.Location = New Point(187, 5)
            pv3.Location = New Point(251, 5)
            pv5.Visible = True
            ' pv0 "o" with terug + ge + v(i)nd + en stands for "teruggevonden". The bracketed "i"
            ' is the stem vowel that pv0 replaces.
            pv0.Text = "o"
            pv1.Text = "terug"
            pv5.Text = "ge"
            pv2.Text = "v(i)nd"
            pv3.Text = "en"
            tb4d.BackColor = System.Drawing.Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel6.Text = "41" And tb5a.Text = "Droomde" Then
            ' The expected form starts with a capital, so "droomde" does not match under a
            ' case-sensitive comparison.
            lbTel6.Text = "42"
            tb5a.BackColor = System.Drawing.Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "41" And tb5a.Text <> "Droomde" And tb5a.Text <> "" Then
            pv2.Text = "Droom"
            pv3.Text = "de"
            tb5a.BackColor = System.Drawing.Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel6.Text = "42" And tb5b.Text = "begint" Then
            ' Row 5 has two gaps in this pass, so "42" jumps to "51".
            lbTel6.Text = "51"
            tb5b.BackColor = System.Drawing.Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "42" And tb5b.Text <> "begint" And tb5b.Text <> "" Then
            pv2.Text = "begin"
            pv3.Text = "t"
            tb5b.BackColor = System.Drawing.Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel6.Text = "51" And tb6a.Text = "deelde" Then
            lbTel6.Text = "52"
            tb6a.BackColor = System.Drawing.Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "51" And tb6a.Text <> "deelde" And tb6a.Text <> "" Then
            pv2.Text = "deel"
            pv3.Text = "de"
            tb6a.BackColor = System.Drawing.Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel6.Text = "52" And tb6b.Text = "huilende" Then
            lbTel6.Text = "53"
            tb6b.BackColor = System.Drawing.Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "52" And tb6b.Text <> "huilende" And tb6b.Text <> "" Then
            ' The same infinitive "huilen" is split with "d" at lbTel5 "112" for "huilend" and
            ' with "de" here for "huilende". Only pv3 differs between the two.
            pv2.Text = "huilen"
            pv3.Text = "de"
            tb6b.BackColor = System.Drawing.Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel6.Text = "53" And tb6c.Text = "snikte" Then
            ' Row 6 has three gaps in this pass, so "53" jumps to "61".
            lbTel6.Text = "61"
            tb6c.BackColor = System.Drawing.Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "53" And tb6c.Text <> "snikte" And tb6c.Text <> "" Then
            pv2.Text = "snik"
            pv3.Text = "te"
            tb6c.BackColor = System.Drawing.Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel6.Text = "61" And tb7a.Text = "snapte" Then
            lbTel6.Text = "62"
            tb7a.BackColor = System.Drawing.Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "61" And tb7a.Text <> "snapte" And tb7a.Text <> "" Then
            pv2.Text = "snap"
            pv3.Text = "te"
            tb7a.BackColor = System.Drawing.Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel6.Text = "62" And tb7b.Text = "verstrekte" Then
            ' "62" closes row 7, and "71" checks tb8a next.
            lbTel6.Text = "71"
            tb7b.BackColor = System.Drawing.Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "62" And tb7b.Text <> "verstrekte" And tb7b.Text <> "" Then
            pv2.Text = "verstrek"
            pv3.Text = "te"
            tb7b.BackColor = System.Drawing.Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel6.Text = "71" And tb8a.Text = "wachtte" Then
            lbTel6.Text = "72"
            tb8a.BackColor = System.Drawing.Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "71" And tb8a.Text <> "wachtte" And tb8a.Text <> "" Then
            ' wacht + te gives "wachtte" with a double t. Typing "wachte" fails the exact
            ' comparison, lands here, and shows the stem "wacht" and the ending "te" side by side.
            pv2.Text = "wacht"
            pv3.Text = "te"
            tb8a.BackColor = System.Drawing.Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel6.Text = "72" And tb8b.Text = "uitblies" Then
            ' Row 8 has two gaps in this pass, so "72" jumps to "81".
            lbTel6.Text = "81"
            tb8b.BackColor = System.Drawing.Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "72" And tb8b.Text <> "uitblies" And tb8b.Text <> "" Then
            ' pv1 "uit", pv2 "bl(aa)s" and pv0 "ie" stand for "uitblies". pv2 is left-aligned, but
            ' neither pv2 nor pv3 is moved, so their positions stay as last set.
            pv2.TextAlign = ContentAlignment.MiddleLeft
            pv0.Text = "ie"
            pv1.Text = "uit"
            pv2.Text = "bl(aa)s"
            tb8b.BackColor = System.Drawing.Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel6.Text = "81" And tb9a.Text = "bent" Then
            lbTel6.Text = "82"
            tb9a.BackColor = System.Drawing.Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "81" And tb9a.Text <> "bent" And tb9a.Text <> "" Then
            ' ben + t gives "bent". The stem and ending split is the same as for "kijkt", "doet"
            ' and "werkt".
            pv2.Text = "ben"
            pv3.Text = "t"
            tb9a.BackColor = System.Drawing.Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel6.Text = "82" And tb9b.Text = "doorweekt" Then
            lbTel6.Text = "83"
            tb9b.BackColor = System.Drawing.Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "82" And tb9b.Text <> "doorweekt" And tb9b.Text <> "" Then
            pv2.Text = "doorweek"
            pv3.Text = "t"
            tb9b.BackColor = System.Drawing.Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel6.Text = "83" And tb9c.Text = "gietende" Then
            ' Row 9 has three gaps in this pass, so "83" jumps to "91".
            lbTel6.Text = "91"
            tb9c.BackColor = System.Drawing.Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "83" And tb9c.Text <> "gietende" And tb9c.Text <> "" Then
            pv2.Text = "gieten"
            pv3.Text = "de"
            tb9c.BackColor = System.Drawing.Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel6.Text = "91" And tb10a.Text = "stelende" Then
            lbTel6.Text = "92"
            tb10a.BackColor = System.Drawing.Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "91" And tb10a.Text <> "stelende" And tb10a.Text <> "" Then
            pv2.Text = "stelen"
            pv3.Text = "de"
            tb10a.BackColor = System.Drawing.Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel6.Text = "92" And tb10b.Text = "is" Then
            lbTel6.Text = "93"
            tb10b.BackColor = System.Drawing.Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "92" And tb10b.Text <> "is" And tb10b.Text <> "" Then
            pv2.Text = "is"
            pv3.Text = ""
            tb10b.BackColor = System.Drawing.Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel6.Text = "93" And tb10c.Text = "oplettende" Then
            lbTel6.Text = "94"
            tb10c.BackColor = System.Drawing.Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "93" And tb10c.Text <> "oplettende" And tb10c.Text <> "" Then
            pv2.Text = "opletten"
            pv3.Text = "de"
            tb10c.BackColor = System.Drawing.Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel6.Text = "94" And tb10d.Text = "aangehouden" Then
            ' "94" closes the first lbTel6 pass, and "101" starts the second pass with tb1a.
            lbTel6.Text = "101"
            tb10d.BackColor = System.Drawing.Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "94" And tb10d.Text <> "aangehouden" And tb10d.Text <> "" Then
            pv2.TextAlign = ContentAlignment.MiddleLeft
            pv2.Location = New Point(187, 5)
            ' pv3 goes to x=247, the same value as for "k(ij)k", so "en" follows "houd". The
            ' labels read aan + ge + houd + en for "aangehouden".
            pv3.Location = New Point(247, 5)
            pv5.Visible = True
            pv1.Text = "aan"
            pv5.Text = "ge"
            pv2.Text = "houd"
            pv3.Text = "en"
            tb10d.BackColor = System.Drawing.Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel6.Text = "101" And tb1a.Text = "spreekt" Then
            lbTel6.Text = "102"
            tb1a.BackColor = System.Drawing.Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "101" And tb1a.Text <> "spreekt" And tb1a.Text <> "" Then
            pv2.Text = "spreek"
            pv3.Text = "t"
            tb1a.BackColor = System.Drawing.Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel6.Text = "102" And tb1b.Text = "troostend" Then
            lbTel6.Text = "103"
            tb1b.BackColor = System.Drawing.Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "102" And tb1b.Text <> "troostend" And tb1b.Text <> "" Then
            pv2.Text = "troosten"
            pv3.Text = "d"
            tb1b.BackColor = System.Drawing.Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel6.Text = "103" And tb1c.Text = "gevallen" Then
            ' Row 1 has four gaps in this second pass, so tb1d is checked under "104" before the
            ' jump to "111".
            lbTel6.Text = "104"
            tb1c.BackColor = System.Drawing.Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "103" And tb1c.Text <> "gevallen" And tb1c.Text <> "" Then
            pv2.TextAlign = ContentAlignment.MiddleLeft
            pv4.Visible = True
            ' The "gevallen" split shows pv4 without setting its text colour or hiding pv5. Only
            ' the position, size and text of pv4 change.
            pv3.Location = New Point(192, 5)
            pv4.Location = New Point(185, 5)
            ' pv4 is shrunk to 13 by 36 at x=185 to carry the one extra "l" after "val". pv3 is
            ' placed at x=192, so the split reads ge + val + l + en for "gevallen".
            pv4.Size = New System.Drawing.Size(13, 36)
            pv1.Text = "ge"
            pv2.Text = "val"
            pv4.Text = "l"
            pv3.Text = "en"
            tb1c.BackColor = System.Drawing.Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel6.Text = "104" And tb1d.Text = "gezwollen" Then
            ' "104" closes row 1, and the next code, "111", checks tb2a.
            lbTel6.Text = "111"
            tb1d.BackColor = System.Drawing.Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "104" And tb1d.Text <> "gezwollen" And tb1d.Text <> "" Then
            pv2.TextAlign = ContentAlignment.MiddleLeft
            pv4.Visible = True
            ' Same double-letter split as "gevallen", shifted right: pv4 goes to x=221 and pv3 to
            ' x=228 after the longer stem "zw(e)l". pv0 "o" gives the vowel of "gezwollen".
            pv3.Location = New Point(228, 5)
            pv4.Location = New Point(221, 5)
            pv4.Size = New System.Drawing.Size(13, 36)
            pv0.Text = "o"
            pv1.Text = "ge"
            pv2.Text = "zw(e)l"
            pv4.Text = "l"
            pv3.Text = "en"
            tb1d.BackColor = System.Drawing.Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel6.Text = "111" And tb2a.Text = "beweerden" Then
            lbTel6.Text = "112"
            tb2a.BackColor = System.Drawing.Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "111" And tb2a.Text <> "beweerden" And tb2a.Text <> "" Then
            ' As with "kleedden", the plural ending "den" goes in pv3: beweer + den gives
            ' "beweerden".
            pv2.Text = "beweer"
            pv3.Text = "den"
            tb2a.BackColor = System.Drawing.Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel6.Text = "112" And tb2b.Text = "schoten" Then
            ' Row 2 has two gaps in this pass, so "112" jumps to "121".
            lbTel6.Text = "121"
            tb2b.BackColor = System.Drawing.Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "112" And tb2b.Text <> "schoten" And tb2b.Text <> "" Then
            ' pv0 "o(o)" and pv2 "sch(ie)t" with "en" stand for "schoten". The bracket shows the
            ' vowel that is replaced.
            pv0.Text = "o(o)"
            pv2.Text = "sch(ie)t"
            pv3.Text = "en"
            tb2b.BackColor = System.Drawing.Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel6.Text = "121" And tb3a.Text = "vindt" Then
            lbTel6.Text = "122"
            tb3a.BackColor = System.Drawing.Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "121" And tb3a.Text <> "vindt" And tb3a.Text <> "" Then
            pv2.Text = "vind"
            pv3.Text = "t"
            tb3a.BackColor = System.Drawing.Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel6.Text = "122" And tb3b.Text = "werkt" Then
            ' Row 3 has two gaps in this pass, so "122" jumps to "131".
            lbTel6.Text = "131"
            tb3b.BackColor = System.Drawing.Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "122" And tb3b.Text <> "werkt" And tb3b.Text <> "" Then
            pv2.Text = "werk"
            pv3.Text = "t"
            tb3b.BackColor = System.Drawing.Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel6.Text = "131" And tb4a.Text = "Hijgend" Then
            ' The expected "Hijgend" is capitalised, so only that exact spelling advances the code
            ' to "132".
            lbTel6.Text = "132"
            tb4a.BackColor = System.Drawing.Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "131" And tb4a.Text <> "Hijgend" And tb4a.Text <> "" Then
            pv2.Text = "Hijgen"
            pv3.Text = "d"
            tb4a.BackColor = System.Drawing.Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel6.Text = "132" And tb4b.Text = "heeft" Then
            lbTel6.Text = "133"
            tb4b.BackColor = System.Drawing.Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "132" And tb4b.Text <> "heeft" And tb4b.Text <> "" Then
            ' pv3 is not emptied here, unlike the "heeft" branches under lbTel5, so an earlier
            ' ending can still be drawn after "heeft".
            pv2.Text = "heeft"
            tb4b.BackColor = System.Drawing.Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel6.Text = "133" And tb4c.Text = "zwetende" Then
            lbTel6.Text = "134"
            tb4c.BackColor = System.Drawing.Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "133" And tb4c.Text <> "zwetende" And tb4c.Text <> "" Then
            pv2.Text = "zweten"
            pv3.Text = "de"
            tb4c.BackColor = System.Drawing.Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel6.Text = "134" And tb4d.Text = "blazend" Then
            lbTel6.Text = "135"
            tb4d.BackColor = System.Drawing.Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "134" And tb4d.Text <> "blazend" And tb4d.Text <> "" Then
            pv2.Text = "blazen"
            pv3.Text = "d"
            tb4d.BackColor = System.Drawing.Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel6.Text = "135" And tb4e.Text = "gerust" Then
            ' This row has five gaps, so tb4e is checked under "135" before the jump to "141".
            lbTel6.Text = "141"
            tb4e.BackColor = System.Drawing.Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "135" And tb4e.Text <> "gerust" And tb4e.Text <> "" Then
            pv2.TextAlign = ContentAlignment.MiddleLeft
            ' Neither pv3's text nor its position is set in this branch, so the "rust" split is
            ' drawn beside whatever ending and x position pv3 already has.
            pv1.Text = "ge"
            pv2.Text = "rust"
            tb4e.BackColor = System.Drawing.Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel6.Text = "141" And tb5a.Text = "flitsende" Then
            lbTel6.Text = "142"
            tb5a.BackColor = System.Drawing.Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "141" And tb5a.Text <> "flitsende" And tb5a.Text <> "" Then
            pv2.Text = "flitsen"
            pv3.Text = "de"
            tb5a.BackColor = System.Drawing.Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel6.Text = "142" And tb5b.Text = "zijn" Then
            lbTel6.Text = "143"
            tb5b.BackColor = System.Drawing.Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "142" And tb5b.Text <> "zijn" And tb5b.Text <> "" Then
            ' "zijn" has no split, so the whole form goes in pv2 and pv3 is emptied.
            pv2.Text = "zijn"
            pv3.Text = ""
            tb5b.BackColor = System.Drawing.Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel6.Text = "143" And tb5c.Text = "slippend" Then
            lbTel6.Text = "144"
            tb5c.BackColor = System.Drawing.Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "143" And tb5c.Text <> "slippend" And tb5c.Text <> "" Then
            pv2.Text = "slippen"
            pv3.Text = "d"
            tb5c.BackColor = System.Drawing.Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel6.Text = "144" And tb5d.Text = "gebotst" Then
            ' Row 5 has four gaps in this pass, so "144" is its last code and "151" follows.
            lbTel6.Text = "151"
            tb5d.BackColor = System.Drawing.Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "144" And tb5d.Text <> "gebotst" And tb5d.Text <> "" Then
            pv2.TextAlign = ContentAlignment.MiddleLeft
            ' pv3 sits at x=200 after ge + bots, giving "gebotst".
            pv3.Location = New Point(200, 5)
            pv1.Text = "ge"
            pv2.Text = "bots"
            pv3.Text = "t"
            tb5d.BackColor = System.Drawing.Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel6.Text = "151" And tb6a.Text = "kocht" Then
            lbTel6.Text = "152"
            tb6a.BackColor = System.Drawing.Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "151" And tb6a.Text <> "kocht" And tb6a.Text <> "" Then
            pv0.Text = "ocht"
            ' "k(oop)" with pv0 "ocht" and no ending stands for "kocht".
            pv2.Text = "k(oop)"
            pv3.Text = ""
            tb6a.BackColor = System.Drawing.Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel6.Text = "152" And tb6b.Text = "schonk" Then
            ' Row 6 has two gaps in this pass, so "152" jumps to "161".
            lbTel6.Text = "161"
            tb6b.BackColor = System.Drawing.Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "152" And tb6b.Text <> "schonk" And tb6b.Text <> "" Then
            ' pv0 "o" with pv2 "sch(e)nk" stands for "schonk", and pv3 is emptied because there is
            ' no separate ending.
            pv0.Text = "o"
            pv2.Text = "sch(e)nk"
            pv3.Text = ""
            tb6b.BackColor = System.Drawing.Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel6.Text = "161" And tb7a.Text = "bedelde" Then
            lbTel6.Text = "162"
            tb7a.BackColor = System.Drawing.Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "161" And tb7a.Text <> "bedelde" And tb7a.Text <> "" Then
            pv2.Text = "bedel"
            pv3.Text = "de"
            tb7a.BackColor = System.Drawing.Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel6.Text = "162" And tb7b.Text = "zwierf" Then
            ' Row 7 has two gaps in this pass, so "162" jumps to "171".
            lbTel6.Text = "171"
            tb7b.BackColor = System.Drawing.Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "162" And tb7b.Text <> "zwierf" And tb7b.Text <> "" Then
            ' pv2 "zw(e)rf" with pv0 "ie" stands for "zwierf". pv3 is not set and keeps its
            ' earlier text.
            pv2.Text = "zw(e)rf"
            pv0.Text = "ie"
            tb7b.BackColor = System.Drawing.Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel6.Text = "171" And tb8a.Text = "blozende" Then
            lbTel6.Text = "172"
            tb8a.BackColor = System.Drawing.Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "171" And tb8a.Text <> "blozende" And tb8a.Text <> "" Then
            pv2.Text = "blozen"
            pv3.Text = "de"
            tb8a.BackColor = System.Drawing.Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel6.Text = "172" And tb8b.Text = "begrijpt" Then
            lbTel6.Text = "173"
            tb8b.BackColor = System.Drawing.Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "172" And tb8b.Text <> "begrijpt" And tb8b.Text <> "" Then
            pv2.Text = "begrijp"
            pv3.Text = "t"
            tb8b.BackColor = System.Drawing.Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel6.Text = "173" And tb8c.Text = "uitlegt" Then
            ' Row 8 has three gaps in this pass, tb8a to tb8c, so "173" jumps to "181".
            lbTel6.Text = "181"
            tb8c.BackColor = System.Drawing.Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "173" And tb8c.Text <> "uitlegt" And tb8c.Text <> "" Then
            pv2.TextAlign = ContentAlignment.MiddleLeft
            ' pv3 goes to x=187 after uit + leg, giving "uitlegt". pv5 is not used because this
            ' form has no "ge".
            pv3.Location = New Point(187, 5)
            pv1.Text = "uit"
            pv2.Text = "leg"
            pv3.Text = "t"
            tb8c.BackColor = System.Drawing.Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel6.Text = "181" And tb9a.Text = "luisterend" Then
            lbTel6.Text = "182"
            tb9a.BackColor = System.Drawing.Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "181" And tb9a.Text <> "luisterend" And tb9a.Text <> "" Then
            pv2.Text = "luisteren"
            pv3.Text = "d"
            tb9a.BackColor = System.Drawing.Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel6.Text = "182" And tb9b.Text = "heeft" Then
            lbTel6.Text = "183"
            tb9b.BackColor = System.Drawing.Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "182" And tb9b.Text <> "heeft" And tb9b.Text <> "" Then
            pv2.Text = "heeft"
            pv3.Text = ""
            tb9b.BackColor = System.Drawing.Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel6.Text = "183" And tb9c.Text = "krakend" Then
            lbTel6.Text = "184"
            tb9c.BackColor = System.Drawing.Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "183" And tb9c.Text <> "krakend" And tb9c.Text <> "" Then
            pv2.Text = "kraken"
            pv3.Text = "d"
            tb9c.BackColor = System.Drawing.Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel6.Text = "184" And tb9d.Text = "gehoord" Then
            ' Row 9 has four gaps in this pass, so "184" is its last code and "191" follows.
            lbTel6.Text = "191"
            tb9d.BackColor = System.Drawing.Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "184" And tb9d.Text <> "gehoord" And tb9d.Text <> "" Then
            pv2.TextAlign = ContentAlignment.MiddleLeft
            ' pv3 at x=203 follows ge + hoor, giving "gehoord". pv2 is left-aligned but not moved,
            ' so its x stays as last set.
            pv3.Location = New Point(203, 5)
            pv1.Text = "ge"
            pv2.Text = "hoor"
            pv3.Text = "d"
            tb9d.BackColor = System.Drawing.Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel6.Text = "191" And tb10a.Text = "Terugkerend" Then
            ' The expected text starts with a capital T, so "terugkerend" takes the wrong branch
            ' below.
            lbTel6.Text = "192"
            tb10a.BackColor = System.Drawing.Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "191" And tb10a.Text <> "Terugkerend" And tb10a.Text <> "" Then
            pv2.Text = "Terugkeren"
            pv3.Text = "d"
            tb10a.BackColor = System.Drawing.Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel6.Text = "192" And tb10b.Text = "uitgestelde" Then
            lbTel6.Text = "193"
            tb10b.BackColor = System.Drawing.Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "192" And tb10b.Text <> "uitgestelde" And tb10b.Text <> "" Then
            pv2.TextAlign = ContentAlignment.MiddleLeft
            pv5.Visible = True
            pv2.Location = New Point(187, 5)
            pv3.Location = New Point(229, 5)
            pv1.Text = "uit"
            pv5.Text = "ge"
            pv2.Text = "stel"
            pv3.Text = "de"
            tb10b.BackColor = System.Drawing.Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel6.Text = "193" And tb10c.Text = "hebben" Then
            lbTel6.Text = "194"
            tb10c.BackColor = System.Drawing.Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "193" And tb10c.Text <> "hebben" And tb10c.Text <> "" Then
            pv2.TextAlign = ContentAlignment.MiddleRight
            pv4.Visible = True
            pv2.Location = New Point(131, 5)
            ' This layout sets pv4's position but not its size. After a "gevallen" or "gezwollen"
            ' split, pv4 keeps the 13 by 36 size set there.
            pv4.Location = New Point(382, 5)
            pv2.Text = "heb"
            pv4.Text = "b"
            pv3.Text = "en"
            tb10c.BackColor = System.Drawing.Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel6.Text = "194" And tb10d.Text = "verteld" Then
            ' No branch tests "200", so this is the last step of the lbTel6 exercise. Once both
            ' counters hold no live code, a click does nothing here but start the timer.
            lbTel6.Text = "200"
            tb10d.BackColor = System.Drawing.Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "194" And tb10d.Text <> "verteld" And tb10d.Text <> "" Then
            ' The first lbTel5 gap expects "vertelt" and this last lbTel6 gap expects "verteld".
            ' Both wrong branches put "vertel" in pv2 and differ only in pv3, "t" against "d".
            pv2.Text = "vertel"
            pv3.Text = "d"
            tb10d.BackColor = System.Drawing.Color.LightSkyBlue
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub
End Class
