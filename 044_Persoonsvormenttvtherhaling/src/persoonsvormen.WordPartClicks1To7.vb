' Checks a learner's clicks on word labels against fixed orders, kept as text in two counter
' labels, lbTel1 and lbTel2. Each handler compares a counter with the value that means "this word
' is next". On a match it writes the next value, turns the word red and shows goedx plus goed1 or
' goed2. On a mismatch inside the counter's band it shows picx and hides picy. The hundreds digit
' picks the band (below 100, 101 to 199, 201 and up), so several orders share the same handlers:
' lbTel1 uses the first two bands and lbTel2 all three, starting from "1", "101" or "201", the
' only values lb1a accepts.
Partial Public Class persoonsvormen
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Like every first-word handler, this one has no wrong-click branch. When no counter matches,
    ''' neither picture changes unless the word is already red.
    ''' </summary>
    Private Sub lb1a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb1a.Click
        ' The single ElseIf chain lets one click move at most one counter, with lbTel1 checked
        ' first. With both counters at "1", only lbTel1 becomes "11" and lbTel2 stays "1" until a
        ' later click on this word.
        If lbTel1.Text = "1" Then
            lbTel1.Text = "11"
            lb1a.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "101" Then
            lbTel1.Text = "102"
            lb1a.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "1" Then
            lbTel2.Text = "11"
            lb1a.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "101" Then
            ' lbTel2's 100 band jumps from "101" to "111" here and skips lb1b, which tests lbTel2
            ' only for "202". Along every counter path goed1 and goed2 take turns. This path's
            ' first hit shows goed2 and its next one, lb2a at "111", shows goed1. No handler here
            ' ever hides either picture.
            lbTel2.Text = "111"
            lb1a.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "201" Then
            lbTel2.Text = "202"
            lb1a.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        End If

        ' This test runs after the counter checks. Once this word is red, every later click on it
        ' shows picy and hides picx, even out of turn, and it overrides a cross set above. It
        ' needs ForeColor to hold Color.Red itself, because a Color built from the same ARGB value
        ' does not compare equal to it.
        If lb1a.ForeColor = Color.Red Then
            picy.Visible = True
            picx.Visible = False
        End If

    End Sub

    Private Sub lb1b_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb1b.Click
        If lbTel1.Text = "102" Then
            lbTel1.Text = "111"
            lb1b.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text <> "102" And lbTel1.Text < 200 Then
            picx.Visible = True
            picy.Visible = False
        End If

        ' This block runs even when the block above already acted, so one click is judged by both
        ' counters. A cross from above stays unless this block or the final test turns the tick
        ' on.
        If lbTel2.Text = "202" Then
            lbTel2.Text = "211"
            lb1b.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text <> "202" And lbTel2.Text > 200 Then
            picx.Visible = True
            picy.Visible = False
        End If

        If lb1b.ForeColor = Color.Red Then
            picy.Visible = True
            picx.Visible = False
        End If

    End Sub

    Private Sub lb2a_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb2a.Click
        ' Unlike the chain in lb1a, the two counters are tested in separate blocks here, so one
        ' click can move both. With lbTel1 and lbTel2 at "11", they become "12" and "21".
        If lbTel1.Text = "11" Then
            lbTel1.Text = "12"
            lb2a.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "111" Then
            lbTel1.Text = "112"
            lb2a.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        End If

        If lbTel2.Text = "11" Then
            ' lbTel2's low path goes from "11" straight to "21", past lb2b and lb2c. Their
            ' low-band tests look only at lbTel1.
            lbTel2.Text = "21"
            lb2a.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "111" Then
            lbTel2.Text = "121"
            lb2a.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "211" Then
            lbTel2.Text = "212"
            lb2a.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        End If

        If lb2a.ForeColor = Color.Red Then
            picy.Visible = True
            picx.Visible = False
        End If

    End Sub

    Private Sub lb2b_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb2b.Click
        If lbTel1.Text = "12" Then
            lbTel1.Text = "21"
            lb2b.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text <> "12" And lbTel1.Text < 100 Then
            picx.Visible = True
            picy.Visible = False
        ElseIf lbTel1.Text = "112" Then
            lbTel1.Text = "113"
            lb2b.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text <> "112" And lbTel1.Text > 100 And lbTel1.Text < 200 Then
            picx.Visible = True
            picy.Visible = False
        End If

        ' lbTel2 is judged only in its 200 band here. Its low path already jumped past this word
        ' in lb2a, and its 100 path in lb2a jumps from "111" to "121".
        If lbTel2.Text = "212" Then
            lbTel2.Text = "221"
            lb2b.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text <> "212" And lbTel2.Text > 200 Then
            picx.Visible = True
            picy.Visible = False
        End If

        If lb2b.ForeColor = Color.Red Then
            picy.Visible = True
            picx.Visible = False
        End If

    End Sub

    Private Sub lb2c_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb2c.Click
        ' Only lbTel1's 100 band passes this word, going from "113" to "121". The < 200 cross test
        ' also catches lbTel1's low band, so a click at "21" shows picx. lbTel2 is not read.
        If lbTel1.Text = "113" Then
            lbTel1.Text = "121"
            lb2c.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text <> "113" And lbTel1.Text < 200 Then
            picx.Visible = True
            picy.Visible = False
        End If

        If lb2c.ForeColor = Color.Red Then
            picy.Visible = True
            picx.Visible = False
        End If

    End Sub

    Private Sub lb3a_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb3a.Click
        ' As in lb1a, one chain covers both counters. With both at "21", only lbTel1 moves to "22"
        ' and lbTel2 waits for another click.
        If lbTel1.Text = "21" Then
            lbTel1.Text = "22"
            lb3a.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "121" Then
            lbTel1.Text = "122"
            lb3a.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "21" Then
            lbTel2.Text = "22"
            lb3a.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "121" Then
            ' lbTel2's 100 band goes from "121" to "131", past lb3b and lb3c. lb3b has no 100-band
            ' case for lbTel2, so a value like "131" gets no reply there.
            lbTel2.Text = "131"
            lb3a.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "221" Then
            lbTel2.Text = "222"
            lb3a.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        End If

        If lb3a.ForeColor = Color.Red Then
            picy.Visible = True
            picx.Visible = False
        End If

    End Sub

    Private Sub lb3b_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb3b.Click
        ' lbTel1 reaches this word in both bands, "22" in the low path and "122" in the 100 path.
        ' Each mismatch test is bounded to its own band, so a 100-band value never trips the
        ' low-band cross.
        If lbTel1.Text = "22" Then
            lbTel1.Text = "31"
            lb3b.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text <> "22" And lbTel1.Text < 100 Then
            picx.Visible = True
            picy.Visible = False
        ElseIf lbTel1.Text = "122" Then
            lbTel1.Text = "123"
            lb3b.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text <> "122" And lbTel1.Text > 100 Then
            picx.Visible = True
            picy.Visible = False
        End If

        ' lbTel2 is judged in its low and 200 bands only. A value between 100 and 200 is neither
        ' below 100 nor above 200, so it changes nothing here.
        If lbTel2.Text = "22" Then
            lbTel2.Text = "31"
            lb3b.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text <> "22" And lbTel2.Text < 100 Then
            picx.Visible = True
            picy.Visible = False
        ElseIf lbTel2.Text = "222" Then
            lbTel2.Text = "231"
            lb3b.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text <> "222" And lbTel2.Text > 200 Then
            picx.Visible = True
            picy.Visible = False
        End If

        If lb3b.ForeColor = Color.Red Then
            picy.Visible = True
            picx.Visible = False
        End If

    End Sub

    Private Sub lb3c_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb3c.Click
        ' Only lbTel1's 100 band stops here, going from "123" to "131". The cross test has only a
        ' lower bound, so a low value like "31" leaves both pictures as they were, unless this
        ' word is already red.
        If lbTel1.Text = "123" Then
            lbTel1.Text = "131"
            lb3c.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text <> "123" And lbTel1.Text > 100 Then
            picx.Visible = True
            picy.Visible = False
        End If

        If lb3c.ForeColor = Color.Red Then
            picy.Visible = True
            picx.Visible = False
        End If

    End Sub

    Private Sub lb4a_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb4a.Click
        ' Both lbTel1 bands step by one here ("31" to "32", "131" to "132"), and the two share
        ' goed2 and goed1 in turn along their paths.
        If lbTel1.Text = "31" Then
            lbTel1.Text = "32"
            lb4a.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "131" Then
            lbTel1.Text = "132"
            lb4a.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        End If

        ' Every lbTel2 band passes this word and just adds one: "31" to "32", "131" to "132",
        ' "231" to "232".
        If lbTel2.Text = "31" Then
            lbTel2.Text = "32"
            lb4a.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "131" Then
            lbTel2.Text = "132"
            lb4a.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "231" Then
            lbTel2.Text = "232"
            lb4a.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        End If

        If lb4a.ForeColor = Color.Red Then
            picy.Visible = True
            picx.Visible = False
        End If

    End Sub

    Private Sub lb4b_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb4b.Click
        If lbTel1.Text = "32" Then
            lbTel1.Text = "33"
            lb4b.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text <> "32" And lbTel1.Text < 100 Then
            picx.Visible = True
            picy.Visible = False
        ElseIf lbTel1.Text = "132" Then
            lbTel1.Text = "133"
            lb4b.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text <> "132" And lbTel1.Text > 100 Then
            picx.Visible = True
            picy.Visible = False
        End If

        If lbTel2.Text = "32" Then
            ' The low path skips lb4c here: "32" goes straight to "41". lbTel1 takes lb4b to "33"
            ' and then lb4c.
            lbTel2.Text = "41"
            lb4b.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text <> "32" And lbTel2.Text < 100 Then
            picx.Visible = True
            picy.Visible = False
        ElseIf lbTel2.Text = "132" Then
            lbTel2.Text = "141"
            lb4b.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text <> "132" And lbTel2.Text > 100 And lbTel2.Text < 200 Then
            picx.Visible = True
            picy.Visible = False
        ElseIf lbTel2.Text = "232" Then
            lbTel2.Text = "241"
            lb4b.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text <> "132" And lbTel2.Text > 200 Then
            picx.Visible = True
            picy.Visible = False
        End If

        If lb4b.ForeColor = Color.Red Then
            picy.Visible = True
            picx.Visible = False
        End If

    End Sub

    Private Sub lb4c_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb4c.Click
        ' Only lbTel1 reaches this word, in both bands. lbTel2's paths leave lb4b at "41", "141"
        ' or "241", and none of these is tested here.
        If lbTel1.Text = "33" Then
            lbTel1.Text = "41"
            lb4c.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text <> "33" And lbTel1.Text < 100 Then
            picx.Visible = True
            picy.Visible = False
        ElseIf lbTel1.Text = "133" Then
            lbTel1.Text = "141"
            lb4c.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text <> "133" And lbTel1.Text > 100 Then
            picx.Visible = True
            picy.Visible = False
        End If

        If lb4c.ForeColor = Color.Red Then
            picy.Visible = True
            picx.Visible = False
        End If

    End Sub

    Private Sub lb5a_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb5a.Click
        ' All five counter paths meet at this word: lbTel1 at "41" or "141", and lbTel2 at "41",
        ' "141" or "241".
        If lbTel1.Text = "41" Then
            lbTel1.Text = "42"
            lb5a.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "141" Then
            lbTel1.Text = "142"
            lb5a.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        End If

        If lbTel2.Text = "41" Then
            lbTel2.Text = "51"
            lb5a.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "141" Then
            ' lbTel2's 100 band steps from "141" to "142" here, then lb5b takes it to "151", past
            ' lb5c.
            lbTel2.Text = "142"
            lb5a.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "241" Then
            lbTel2.Text = "242"
            lb5a.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        End If

        If lb5a.ForeColor = Color.Red Then
            picy.Visible = True
            picx.Visible = False
        End If

    End Sub

    Private Sub lb5b_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb5b.Click
        ' lbTel1 takes this word in both bands. Its 100 path leaves as "143" for lb5c, and its low
        ' path leaves as "43".
        If lbTel1.Text = "42" Then
            lbTel1.Text = "43"
            lb5b.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text <> "42" And lbTel1.Text < 100 Then
            picx.Visible = True
            picy.Visible = False
        ElseIf lbTel1.Text = "142" Then
            lbTel1.Text = "143"
            lb5b.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text <> "142" And lbTel1.Text > 100 Then
            picx.Visible = True
            picy.Visible = False
        End If

        ' lbTel2 below 100 is not tested, because its low path goes "41" to "51" in lb5a and skips
        ' this word.
        If lbTel2.Text = "142" Then
            lbTel2.Text = "151"
            lb5b.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text <> "142" And lbTel2.Text > 100 And lbTel2.Text < 200 Then
            picx.Visible = True
            picy.Visible = False
        ElseIf lbTel2.Text = "242" Then
            lbTel2.Text = "251"
            lb5b.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text <> "242" And lbTel2.Text > 200 Then
            picx.Visible = True
            picy.Visible = False
        End If

        If lb5b.ForeColor = Color.Red Then
            picy.Visible = True
            picx.Visible = False
        End If

    End Sub

    Private Sub lb5c_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb5c.Click
        ' lbTel2 is not read here, because all its paths reach lb6a straight from lb5a or lb5b as
        ' "51", "151" or "251".
        If lbTel1.Text = "43" Then
            lbTel1.Text = "44"
            lb5c.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text <> "43" And lbTel1.Text < 100 Then
            picx.Visible = True
            picy.Visible = False
        ElseIf lbTel1.Text = "143" Then
            ' "143" goes to "151", so lbTel1's 100 band skips lb5d. That is why lb5d tests only
            ' the low band.
            lbTel1.Text = "151"
            lb5c.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text <> "143" And lbTel1.Text > 100 Then
            picx.Visible = True
            picy.Visible = False
        End If

        If lb5c.ForeColor = Color.Red Then
            picy.Visible = True
            picx.Visible = False
        End If

    End Sub

    Private Sub lb5d_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb5d.Click
        ' Only lbTel1's low path passes this word. "44" moves to "51" for lb6a, and values of 100
        ' and up get no reply.
        If lbTel1.Text = "44" Then
            lbTel1.Text = "51"
            lb5d.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text <> "44" And lbTel1.Text < 100 Then
            picx.Visible = True
            picy.Visible = False
        End If

        If lb5d.ForeColor = Color.Red Then
            picy.Visible = True
            picx.Visible = False
        End If

    End Sub

    Private Sub lb6a_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb6a.Click
        ' A single chain again, so lbTel1 is served first. With lbTel1 at "51" and lbTel2 at "51",
        ' only lbTel1 moves, to "52".
        If lbTel1.Text = "51" Then
            lbTel1.Text = "52"
            lb6a.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "151" Then
            ' "151" jumps to "161" here, so lbTel1's 100 band never reaches lb6b, and lb6b has no
            ' lbTel1 100-band case.
            lbTel1.Text = "161"
            lb6a.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "51" Then
            ' lbTel2's low path jumps from "51" to "61" and skips lb6b, where only its 100 and 200
            ' bands are judged.
            lbTel2.Text = "61"
            lb6a.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "151" Then
            lbTel2.Text = "152"
            lb6a.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "251" Then
            lbTel2.Text = "252"
            lb6a.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        End If

        If lb6a.ForeColor = Color.Red Then
            picy.Visible = True
            picx.Visible = False
        End If

    End Sub

    Private Sub lb6b_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb6b.Click
        ' lbTel1 is judged only in its low band here. Its 100 band already jumped to "161" in
        ' lb6a, and a value like "161" is not below 100, so it gets no cross.
        If lbTel1.Text = "52" Then
            lbTel1.Text = "61"
            lb6b.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text <> "52" And lbTel1.Text < 100 Then
            picx.Visible = True
            picy.Visible = False
        End If

        ' lbTel2's 100 and 200 bands both pass this word, going from "152" to "161" and from "252"
        ' to "261". Each cross test is kept inside its own band by the 100 and 200 bounds.
        If lbTel2.Text = "152" Then
            lbTel2.Text = "161"
            lb6b.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text <> "152" And lbTel2.Text > 100 And lbTel2.Text < 200 Then
            picx.Visible = True
            picy.Visible = False
        ElseIf lbTel2.Text = "252" Then
            lbTel2.Text = "261"
            lb6b.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text <> "252" And lbTel2.Text > 200 Then
            picx.Visible = True
            picy.Visible = False
        End If

        If lb6b.ForeColor = Color.Red Then
            picy.Visible = True
            picx.Visible = False
        End If

    End Sub

    Private Sub lb7a_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb7a.Click
        ' lbTel1 stops here at "62" or "162", and no handler in this file moves it on from either
        ' value. Later clicks on words already red still show picy through the final test.
        If lbTel1.Text = "61" Then
            lbTel1.Text = "62"
            lb7a.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "161" Then
            lbTel1.Text = "162"
            lb7a.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        End If

        ' Separate blocks again, so lbTel2 can finish on the same click as lbTel1. Its low and 200
        ' paths end on "62" and "262".
        If lbTel2.Text = "61" Then
            lbTel2.Text = "62"
            lb7a.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "161" Then
            ' "161" goes to "171", not "162", so lbTel2's 100 band ends on a value that no handler
            ' tests.
            lbTel2.Text = "171"
            lb7a.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "261" Then
            lbTel2.Text = "262"
            lb7a.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        End If

        If lb7a.ForeColor = Color.Red Then
            picy.Visible = True
            picx.Visible = False
        End If

    End Sub

End Class
