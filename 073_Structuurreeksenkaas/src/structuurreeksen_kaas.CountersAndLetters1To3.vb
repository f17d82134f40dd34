' Reacts to clicks on the labels lb1, lb2 and lb3 by checking six counter labels, lbTel1 to
' lbTel6, whose Text holds a number as a string. Each handler runs one ElseIf chain over the
' counters in the order 1 to 6 and acts only on the first counter whose text is one of the values
' listed for that handler. A match advances that counter, writes one letter into one of the boxes
' b1 to b8, and shows goedx plus one of goed1 to goed4. No match shows fout1 and foutx and tints
' the clicked label. The three handlers share the counters, so a click on one label changes which
' values the other two will accept next.
Partial Public Class structuurreeksen_kaas
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The six counters are read and written only through Text and compared as strings, never
    ''' parsed. A value must therefore be spelled exactly as listed in the branches, so "7" matches
    ''' but "07" or "7 " falls through to the error branch. In every branch the units digit of the
    ''' old value is the number of the b box that gets the letter, and the tens digit is carried
    ''' into the new value.
    ''' </summary>
    Friend WithEvents lbTel5 As System.Windows.Forms.Label
    Friend WithEvents lbTel6 As System.Windows.Forms.Label
    Friend WithEvents lbTel4 As System.Windows.Forms.Label
    Friend WithEvents lbTel1 As System.Windows.Forms.Label
    Friend WithEvents lbTel2 As System.Windows.Forms.Label
    Friend WithEvents lbTel3 As System.Windows.Forms.Label

    ''' <summary>
    ''' Handles a click on lb1: it finds the first counter holding a value this label accepts and
    ''' steps it forward. The branches for lbTel4 to lbTel6 repeat the values and letters of lbTel1
    ''' to lbTel3 and differ only in showing goed4 where the first three show goed3. Because lbTel1
    ''' is tested first, a later counter holding an accepted value is skipped whenever an earlier
    ''' counter also matches. A single click moves at most one counter.
    ''' </summary>
    Private Sub lb1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lb1.Click

        ' Units digits 1 to 7 step by one, as with 6 to 7 here, which writes b6. Units digit 8
        ' moves to 1 of the next ten, as with 18 to 21 below. Odd box numbers b1, b3, b5 and b7
        ' always pair with goed1, and even b2, b4 and b6 always pair with goed2.
        If lbTel1.Text = "6" Then
            lbTel1.Text = "7" : b6.Text = "t" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel1.Text = "18" Then
            ' Worked case: lbTel1 is "18", so the units digit 8 selects b8, which gets "w". The
            ' counter jumps to "21", and b8 writes pair with goed3 for counters 1 to 3.
            lbTel1.Text = "21" : b8.Text = "w" : goed3.Visible = True : goedx.Visible = True
        ElseIf lbTel1.Text = "27" Then
            lbTel1.Text = "28" : b7.Text = "b" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel1.Text = "31" Then
            lbTel1.Text = "32" : b1.Text = "d" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel1.Text = "46" Then
            lbTel1.Text = "47" : b6.Text = "m" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "6" Then
            lbTel2.Text = "7" : b6.Text = "m" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "14" Then
            lbTel2.Text = "15" : b4.Text = "g" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "28" Then
            lbTel2.Text = "31" : b8.Text = "w" : goed3.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "32" Then
            lbTel2.Text = "33" : b2.Text = "g" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "48" Then
            lbTel2.Text = "51" : b8.Text = "t" : goed3.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "58" Then
            ' This is the one step that does not land on x1 of the next ten: "58" goes to "101".
            ' None of the three handlers tests "101" on lbTel2, so after this step lbTel2 no
            ' longer matches in any of them.
            lbTel2.Text = "101" : b8.Text = "w" : goed3.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "4" Then
            lbTel3.Text = "5" : b4.Text = "z" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "14" Then
            lbTel3.Text = "15" : b4.Text = "z" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "27" Then
            lbTel3.Text = "28" : b7.Text = "r" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "34" Then
            lbTel3.Text = "35" : b4.Text = "z" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "44" Then
            lbTel3.Text = "45" : b4.Text = "z" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "48" Then
            lbTel3.Text = "51" : b8.Text = "z" : goed3.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "52" Then
            lbTel3.Text = "53" : b2.Text = "d" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "6" Then
            lbTel4.Text = "7" : b6.Text = "t" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "18" Then
            ' This mirrors the lbTel1 "18" case, but shows goed4 rather than goed3. This is how b8
            ' writes from counters 4 to 6 differ from those of counters 1 to 3.
            lbTel4.Text = "21" : b8.Text = "w" : goed4.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "27" Then
            lbTel4.Text = "28" : b7.Text = "b" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "31" Then
            lbTel4.Text = "32" : b1.Text = "d" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "46" Then
            lbTel4.Text = "47" : b6.Text = "m" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel5.Text = "6" Then
            lbTel5.Text = "7" : b6.Text = "m" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel5.Text = "14" Then
            lbTel5.Text = "15" : b4.Text = "g" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel5.Text = "28" Then
            lbTel5.Text = "31" : b8.Text = "w" : goed4.Visible = True : goedx.Visible = True
        ElseIf lbTel5.Text = "32" Then
            lbTel5.Text = "33" : b2.Text = "g" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel5.Text = "48" Then
            lbTel5.Text = "51" : b8.Text = "t" : goed4.Visible = True : goedx.Visible = True
        ElseIf lbTel5.Text = "58" Then
            ' This is the same "58" to "101" step as for lbTel2, leaving lbTel5 outside every
            ' value listed in these handlers.
            lbTel5.Text = "101" : b8.Text = "w" : goed4.Visible = True : goedx.Visible = True
        ElseIf lbTel6.Text = "4" Then
            lbTel6.Text = "5" : b4.Text = "z" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel6.Text = "14" Then
            lbTel6.Text = "15" : b4.Text = "z" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel6.Text = "27" Then
            lbTel6.Text = "28" : b7.Text = "r" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel6.Text = "34" Then
            lbTel6.Text = "35" : b4.Text = "z" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel6.Text = "44" Then
            lbTel6.Text = "45" : b4.Text = "z" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel6.Text = "48" Then
            lbTel6.Text = "51" : b8.Text = "z" : goed4.Visible = True : goedx.Visible = True
        ElseIf lbTel6.Text = "52" Then
            lbTel6.Text = "53" : b2.Text = "d" : goed2.Visible = True : goedx.Visible = True
        Else
            ' Reached when no counter holds an accepted value. No counter or box changes, and only
            ' Visible = True and a back colour are set, so nothing on this path hides the goed
            ' labels shown by earlier matches. Repeated wrong clicks leave the same state.
            fout1.Visible = True : foutx.Visible = True : lb1.BackColor = Color.LightSkyBlue
        End If
    End Sub

    ''' <summary>
    ''' Handles a click on lb2 with the same first-match scan and step rules as lb1, but with its
    ''' own value table per counter and its own letters. lbTel4 to lbTel6 again repeat the lbTel1 to
    ''' lbTel3 tables.
    ''' </summary>
    Private Sub lb2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lb2.Click

        ' Worked case: lbTel1 "2" gives units digit 2, so b2 gets "j", goed2 is shown, and the
        ' counter becomes "3".
        If lbTel1.Text = "2" Then
            lbTel1.Text = "3" : b2.Text = "j" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel1.Text = "16" Then
            lbTel1.Text = "17" : b6.Text = "b" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel1.Text = "21" Then
            lbTel1.Text = "22" : b1.Text = "p" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel1.Text = "37" Then
            lbTel1.Text = "38" : b7.Text = "t" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel1.Text = "45" Then
            lbTel1.Text = "46" : b5.Text = "k" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "5" Then
            lbTel2.Text = "6" : b5.Text = "k" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "16" Then
            lbTel2.Text = "17" : b6.Text = "k" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "25" Then
            lbTel2.Text = "26" : b5.Text = "l" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "34" Then
            lbTel2.Text = "35" : b4.Text = "m" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "47" Then
            lbTel2.Text = "48" : b7.Text = "f" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "56" Then
            lbTel2.Text = "57" : b6.Text = "p" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "2" Then
            lbTel3.Text = "3" : b2.Text = "v" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "13" Then
            lbTel3.Text = "14" : b3.Text = "n" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "17" Then
            lbTel3.Text = "18" : b7.Text = "n" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "24" Then
            lbTel3.Text = "25" : b4.Text = "w" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "38" Then
            ' Worked case: lbTel3 "38" writes "v" into b8 and jumps to "41". The next branch
            ' accepts "41", so a second lb2 click, with no earlier counter matching, moves it to
            ' "42" and writes "b" into b1 with goed1.
            lbTel3.Text = "41" : b8.Text = "v" : goed3.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "41" Then
            ' This branch can only fire on a later click, because the preceding branch has already
            ' returned control after setting "41". Within one call, the counter is tested once
            ' against the chain.
            lbTel3.Text = "42" : b1.Text = "b" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "46" Then
            lbTel3.Text = "47" : b6.Text = "b" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "51" Then
            lbTel3.Text = "52" : b1.Text = "b" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "55" Then
            lbTel3.Text = "56" : b5.Text = "b" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "2" Then
            lbTel4.Text = "3" : b2.Text = "j" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "16" Then
            lbTel4.Text = "17" : b6.Text = "b" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "21" Then
            lbTel4.Text = "22" : b1.Text = "p" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "37" Then
            lbTel4.Text = "38" : b7.Text = "t" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "45" Then
            lbTel4.Text = "46" : b5.Text = "k" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel5.Text = "5" Then
            lbTel5.Text = "6" : b5.Text = "k" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel5.Text = "16" Then
            lbTel5.Text = "17" : b6.Text = "k" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel5.Text = "25" Then
            lbTel5.Text = "26" : b5.Text = "l" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel5.Text = "34" Then
            lbTel5.Text = "35" : b4.Text = "m" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel5.Text = "47" Then
            lbTel5.Text = "48" : b7.Text = "f" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel5.Text = "56" Then
            lbTel5.Text = "57" : b6.Text = "p" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel6.Text = "2" Then
            lbTel6.Text = "3" : b2.Text = "v" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel6.Text = "13" Then
            lbTel6.Text = "14" : b3.Text = "n" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel6.Text = "17" Then
            lbTel6.Text = "18" : b7.Text = "n" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel6.Text = "24" Then
            lbTel6.Text = "25" : b4.Text = "w" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel6.Text = "38" Then
            ' This is the lbTel6 counterpart of the lbTel3 "38" branch. It has the same letter and
            ' step but shows goed4.
            lbTel6.Text = "41" : b8.Text = "v" : goed4.Visible = True : goedx.Visible = True
        ElseIf lbTel6.Text = "41" Then
            lbTel6.Text = "42" : b1.Text = "b" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel6.Text = "46" Then
            lbTel6.Text = "47" : b6.Text = "b" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel6.Text = "51" Then
            lbTel6.Text = "52" : b1.Text = "b" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel6.Text = "55" Then
            lbTel6.Text = "56" : b5.Text = "b" : goed1.Visible = True : goedx.Visible = True
        Else
            ' This is the error path for lb2. Only lb2's own back colour is changed, while fout1
            ' and foutx are shared by all three handlers.
            fout1.Visible = True : foutx.Visible = True : lb2.BackColor = Color.LightSkyBlue
        End If
    End Sub

    ''' <summary>
    ''' Handles a click on lb3 in the same way as lb1 and lb2. Its table has many units-digit 4
    ''' entries writing b4, and several units-digit 8 entries that jump a whole ten.
    ''' </summary>
    Private Sub lb3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lb3.Click

        ' lbTel1 accepts 4, 14, 24 and 34 for lb3, each writing "m" into b4 with goed2 and
        ' stepping to the next value ending in 5.
        If lbTel1.Text = "4" Then
            lbTel1.Text = "5" : b4.Text = "m" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel1.Text = "14" Then
            lbTel1.Text = "15" : b4.Text = "m" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel1.Text = "24" Then
            lbTel1.Text = "25" : b4.Text = "m" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel1.Text = "34" Then
            lbTel1.Text = "35" : b4.Text = "m" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel1.Text = "47" Then
            lbTel1.Text = "48" : b7.Text = "n" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "8" Then
            ' Worked case: lbTel2 "8" writes "z" into b8, shows goed3, and jumps to "11". This is
            ' the 8 to 11 form of the ten-jump, since there is no tens digit to carry.
            lbTel2.Text = "11" : b8.Text = "z" : goed3.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "18" Then
            lbTel2.Text = "21" : b8.Text = "m" : goed3.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "24" Then
            lbTel2.Text = "25" : b4.Text = "m" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "35" Then
            lbTel2.Text = "36" : b5.Text = "n" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "44" Then
            lbTel2.Text = "45" : b4.Text = "m" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "54" Then
            lbTel2.Text = "55" : b4.Text = "m" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "8" Then
            ' lbTel3 "8" jumps to "11", which the next branch accepts. Two lb3 clicks in a row
            ' therefore give b8 "r" then b1 "r", as long as lbTel1 and lbTel2 hold no value lb3
            ' accepts.
            lbTel3.Text = "11" : b8.Text = "r" : goed3.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "11" Then
            lbTel3.Text = "12" : b1.Text = "r" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "15" Then
            lbTel3.Text = "16" : b5.Text = "r" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "21" Then
            lbTel3.Text = "22" : b1.Text = "b" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "32" Then
            lbTel3.Text = "33" : b2.Text = "m" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "45" Then
            lbTel3.Text = "46" : b5.Text = "r" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "54" Then
            lbTel3.Text = "55" : b4.Text = "r" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "4" Then
            lbTel4.Text = "5" : b4.Text = "m" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "14" Then
            lbTel4.Text = "15" : b4.Text = "m" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "24" Then
            lbTel4.Text = "25" : b4.Text = "m" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "34" Then
            lbTel4.Text = "35" : b4.Text = "m" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "47" Then
            lbTel4.Text = "48" : b7.Text = "n" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel5.Text = "8" Then
            ' This is the lbTel5 mirror of the lbTel2 "8" case. Counters 4 to 6 show goed4 for b8
            ' writes.
            lbTel5.Text = "11" : b8.Text = "z" : goed4.Visible = True : goedx.Visible = True
        ElseIf lbTel5.Text = "18" Then
            lbTel5.Text = "21" : b8.Text = "m" : goed4.Visible = True : goedx.Visible = True
        ElseIf lbTel5.Text = "24" Then
            lbTel5.Text = "25" : b4.Text = "m" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel5.Text = "35" Then
            lbTel5.Text = "36" : b5.Text = "n" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel5.Text = "44" Then
            lbTel5.Text = "45" : b4.Text = "m" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel5.Text = "54" Then
            lbTel5.Text = "55" : b4.Text = "m" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel6.Text = "8" Then
            lbTel6.Text = "11" : b8.Text = "r" : goed4.Visible = True : goedx.Visible = True
        ElseIf lbTel6.Text = "11" Then
            lbTel6.Text = "12" : b1.Text = "r" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel6.Text = "15" Then
            lbTel6.Text = "16" : b5.Text = "r" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel6.Text = "21" Then
            lbTel6.Text = "22" : b1.Text = "b" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel6.Text = "32" Then
            lbTel6.Text = "33" : b2.Text = "m" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel6.Text = "45" Then
            lbTel6.Text = "46" : b5.Text = "r" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel6.Text = "54" Then
            lbTel6.Text = "55" : b4.Text = "r" : goed2.Visible = True : goedx.Visible = True
        Else
            ' This is the error path for lb3. It mirrors lb1 and lb2 and tints only lb3.
            fout1.Visible = True : foutx.Visible = True : lb3.BackColor = Color.LightSkyBlue
        End If
    End Sub

End Class
