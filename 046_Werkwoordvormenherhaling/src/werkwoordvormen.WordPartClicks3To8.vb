' Checks the user's clicks on word labels against two ordered sequences, each held as numeric text
' in the lbTel1 and lbTel2 labels. Each click handler compares one or both counters with the value
' that word expects. A match moves the counter to the value the next word in its chain expects,
' turns the word red and shows goedx with goed1 or goed2. A counter that is in a block's range but
' not at its expected value shows picx and hides picy, and a final check on the word's colour
' decides which picture stays. The two counters are the only state the handlers share, so the
' required click order comes entirely from their values.
Partial Public Class werkwoordvormen
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every word handler follows one pattern. Each counter is tested once, a match moves it to its
    ''' next value and colours the word red, and a mismatch shows picx only when the counter is on
    ''' the range that block watches. Values above 100 and below 100 form two separate chains. A
    ''' value of exactly 100 is in neither range and never raises an error.
    ''' </summary>
    Private Sub lb3c_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb3c.Click

        ' Counter Text must stay numeric. The <> and > tests convert it to a number, and VB's And
        ' evaluates both sides, so non-numeric text throws on every click that reaches an error
        ' branch.
        If lbTel1.Text = "123" Then
            ' Moving lbTel1 to 124 prepares lb3d, the only handler here that tests for 124.
            lbTel1.Text = "124"
            lb3c.ForeColor = Color.Red
            ' This match shows goed2 while the lbTel2 match below shows goed1. Each match branch
            ' in these handlers also shows goedx.
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text <> 123 And lbTel1.Text > 100 Then
            ' Example: with lbTel1 at 131, both 131 <> 123 and 131 > 100 hold, so picx shows. At
            ' 41 the range test fails, so this word never judges a below-100 lbTel1.
            picx.Visible = True
            picy.Visible = False
        End If
        ' This is tested independently of lbTel1, so one click can move both counters when both
        ' expect this word.
        If lbTel2.Text = "23" Then
            ' lbTel2 moves to 24, which only the lbTel2 block of lb3d accepts.
            lbTel2.Text = "24"
            lb3c.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text <> 23 And lbTel2.Text < 100 Then
            ' With lbTel2 at 31, both 31 <> 23 and 31 < 100 hold, so clicking this word after its
            ' turn has passed shows picx.
            picx.Visible = True
            picy.Visible = False
        End If

        ' This check runs last and decides which picture stays. It overrides an error picture set
        ' by either counter block, so a word that is red, from this click or an earlier one,
        ' always ends on picy and never on picx.
        If lb3c.ForeColor = Color.Red Then
            picy.Visible = True
            picx.Visible = False
        End If
    End Sub

    Private Sub lb3d_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb3d.Click

        ' Example of the lbTel1 above-100 chain across the handlers: lb3c 123 to 124, here 124 to
        ' 131, lb4a to 132, lb4b to 133, lb4c to 134, lb4d to 141, lb5a to 151.
        If lbTel1.Text = "124" Then
            ' The value jumps from 124 to 131 instead of 125, because the second lbTel1 branch of
            ' lb4a expects 131.
            lbTel1.Text = "131"
            lb3d.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text <> 124 And lbTel1.Text > 100 Then
            picx.Visible = True
            picy.Visible = False
        End If
        If lbTel2.Text = "24" Then
            ' lbTel2 jumps from 24 to 31, which the first lbTel2 branch of lb4a matches.
            lbTel2.Text = "31"
            lb3d.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text <> 24 And lbTel2.Text < 100 Then
            picx.Visible = True
            picy.Visible = False
        End If

        ' ForeColor is never reset in these handlers. Clicking a word that is already red shows
        ' picy again even though neither counter moves.
        If lb3d.ForeColor = Color.Red Then
            picy.Visible = True
            picx.Visible = False
        End If
    End Sub

    Private Sub lb4a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb4a.Click

        ' This word has no error branch. When neither counter matches, the click changes nothing,
        ' and the picture changes only if the word was already red.
        If lbTel1.Text = "31" Then
            ' On the lbTel1 below-100 chain, 31 becomes 32, which lb4b matches next.
            lbTel1.Text = "32"
            lb4a.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "131" Then
            lbTel1.Text = "132"
            lb4a.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        End If
        If lbTel2.Text = "31" Then
            lbTel2.Text = "32"
            lb4a.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "131" Then
            ' 131 is the first above-100 lbTel2 value these handlers test. From here that chain
            ' runs 132, 133, 134 and 135 through lb4b to lb4e.
            lbTel2.Text = "132"
            lb4a.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        End If

        If lb4a.ForeColor = Color.Red Then
            picy.Visible = True
            picx.Visible = False
        End If
    End Sub

    Private Sub lb4b_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb4b.Click

        ' Branch order matters here. The below-100 error test sits between the two match tests,
        ' and for 132 it fails on 132 < 100, so control reaches the 132 match. At 45 it holds and
        ' picx shows.
        If lbTel1.Text = "32" Then
            lbTel1.Text = "33"
            lb4b.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text <> 32 And lbTel1.Text < 100 Then
            picx.Visible = True
            picy.Visible = False
        ElseIf lbTel1.Text = "132" Then
            lbTel1.Text = "133"
            lb4b.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text <> 132 And lbTel1.Text > 100 Then
            ' Reached only when lbTel1 is above 100 and not 132. For example, 151 shows picx here.
            picx.Visible = True
            picy.Visible = False
        End If
        ' lbTel2 has the same four-branch shape, and each of its chains moves by one: 32 to 33, or
        ' 132 to 133.
        If lbTel2.Text = "32" Then
            lbTel2.Text = "33"
            lb4b.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text <> 32 And lbTel2.Text < 100 Then
            picx.Visible = True
            picy.Visible = False
        ElseIf lbTel2.Text = "132" Then
            lbTel2.Text = "133"
            lb4b.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text <> 132 And lbTel2.Text > 100 Then
            picx.Visible = True
            picy.Visible = False
        End If

        If lb4b.ForeColor = Color.Red Then
            picy.Visible = True
            picx.Visible = False
        End If
    End Sub

    Private Sub lb4c_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb4c.Click

        If lbTel1.Text = "33" Then
            ' lb5a is the next word to test 41. As a result, lb4d and lb4e never match or judge
            ' this chain's value.
            lbTel1.Text = "41"
            lb4c.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text <> 33 And lbTel1.Text < 100 Then
            picx.Visible = True
            picy.Visible = False
        ElseIf lbTel1.Text = "133" Then
            lbTel1.Text = "134"
            lb4c.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text <> 133 And lbTel1.Text > 100 Then
            picx.Visible = True
            picy.Visible = False
        End If
        If lbTel2.Text = "33" Then
            ' lbTel2 below 100 steps only to 34, so unlike lbTel1 it still has to pass lb4d before
            ' reaching 41.
            lbTel2.Text = "34"
            lb4c.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text <> 33 And lbTel2.Text < 100 Then
            picx.Visible = True
            picy.Visible = False
        ElseIf lbTel2.Text = "133" Then
            ' 133 becomes 134, which the last lbTel2 branch of lb4d then moves on to 135.
            lbTel2.Text = "134"
            lb4c.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text <> 133 And lbTel2.Text > 100 Then
            picx.Visible = True
            picy.Visible = False
        End If

        If lb4c.ForeColor = Color.Red Then
            picy.Visible = True
            picx.Visible = False
        End If
    End Sub

    Private Sub lb4d_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb4d.Click

        ' lbTel1's below-100 chain goes from 33 straight to 41 in lb4c, so only its above-100
        ' value is tested here.
        If lbTel1.Text = "134" Then
            ' 134 becomes 141, and lb5a then jumps it straight to 151.
            lbTel1.Text = "141"
            lb4d.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text <> 134 And lbTel1.Text > 100 Then
            ' A below-100 lbTel1 such as 41 fails the > 100 test, so the picture stays as it was.
            picx.Visible = True
            picy.Visible = False
        End If
        ' Both lbTel2 chains use this word. 34 jumps to 41 while 134 steps to 135, so the two
        ' chains diverge here.
        If lbTel2.Text = "34" Then
            lbTel2.Text = "41"
            lb4d.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text <> 34 And lbTel2.Text < 100 Then
            picx.Visible = True
            picy.Visible = False
        ElseIf lbTel2.Text = "134" Then
            lbTel2.Text = "135"
            lb4d.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text <> 134 And lbTel2.Text > 100 Then
            ' lbTel2 at 135, which is already past this word, also lands here and shows picx.
            picx.Visible = True
            picy.Visible = False
        End If

        If lb4d.ForeColor = Color.Red Then
            picy.Visible = True
            picx.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Only lbTel2's above-100 chain uses this word. lbTel1 is never read, so its state cannot
    ''' raise an error here.
    ''' </summary>
    Private Sub lb4e_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb4e.Click

        ' In these handlers, 135 is set only by the 134 branch of lb4d. Moving it to 141 passes
        ' lbTel2 on to the second lbTel2 branch of lb5a.
        If lbTel2.Text = "135" Then
            lbTel2.Text = "141"
            lb4e.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text <> 135 And lbTel2.Text > 100 Then
            ' A below-100 lbTel2 fails the > 100 test, so clicking this word during that chain
            ' never shows picx.
            picx.Visible = True
            picy.Visible = False
        End If

        If lb4e.ForeColor = Color.Red Then
            picy.Visible = True
            picx.Visible = False
        End If
    End Sub

    Private Sub lb5a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb5a.Click

        If lbTel1.Text = "41" Then
            ' Neither counter has an error branch here, the same shape as lb4a, lb6a, lb7a and
            ' lb8a.
            lbTel1.Text = "42"
            lb5a.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "141" Then
            ' The lbTel1 above-100 chain skips from 141 to 151 and passes over lb5b, lb5c and
            ' lb5d. Their lbTel1 blocks judge only values below 100, so 151 raises no error there.
            lbTel1.Text = "151"
            lb5a.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        End If
        If lbTel2.Text = "41" Then
            lbTel2.Text = "42"
            lb5a.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "141" Then
            ' lbTel2 above 100 steps only to 142, so here the two counters' above-100 chains part
            ' ways.
            lbTel2.Text = "142"
            lb5a.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        End If

        If lb5a.ForeColor = Color.Red Then
            picy.Visible = True
            picx.Visible = False
        End If
    End Sub

    Private Sub lb5b_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb5b.Click

        If lbTel1.Text = "42" Then
            ' For lbTel1, 42 becomes 43, which lb5c accepts.
            lbTel1.Text = "43"
            lb5b.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text <> 42 And lbTel1.Text < 100 Then
            ' Only lbTel1 values below 100 are judged. lbTel1 at 151 fails the < 100 test and is
            ' ignored.
            picx.Visible = True
            picy.Visible = False
        End If
        If lbTel2.Text = "42" Then
            ' The below-100 chain of lbTel2 jumps from 42 to 51 here, which is why lb5c and lb5d
            ' only test its above-100 value.
            lbTel2.Text = "51"
            lb5b.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text <> 42 And lbTel2.Text < 100 Then
            picx.Visible = True
            picy.Visible = False
        ElseIf lbTel2.Text = "142" Then
            ' 142 becomes 143, the only lbTel2 value that lb5c accepts.
            lbTel2.Text = "143"
            lb5b.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text <> 142 And lbTel2.Text > 100 Then
            picx.Visible = True
            picy.Visible = False
        End If

        If lb5b.ForeColor = Color.Red Then
            picy.Visible = True
            picx.Visible = False
        End If
    End Sub

    Private Sub lb5c_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb5c.Click

        If lbTel1.Text = "43" Then
            ' 43 becomes 44, which lb5d then turns into 51.
            lbTel1.Text = "44"
            lb5c.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text <> 43 And lbTel1.Text < 100 Then
            picx.Visible = True
            picy.Visible = False
        End If
        ' lbTel2 below 100 never reaches this word, so only its above-100 value, 143, is matched
        ' or judged.
        If lbTel2.Text = "143" Then
            lbTel2.Text = "144"
            lb5c.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text <> 143 And lbTel2.Text > 100 Then
            ' With lbTel2 at 151, both 151 <> 143 and 151 > 100 hold, so picx shows.
            picx.Visible = True
            picy.Visible = False
        End If

        If lb5c.ForeColor = Color.Red Then
            picy.Visible = True
            picx.Visible = False
        End If
    End Sub

    Private Sub lb5d_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb5d.Click

        If lbTel1.Text = "44" Then
            ' 44 becomes 51, so lbTel1's below-100 chain joins lb6a at the same value lbTel2
            ' reached in lb5b.
            lbTel1.Text = "51"
            lb5d.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text <> 44 And lbTel1.Text < 100 Then
            picx.Visible = True
            picy.Visible = False
        End If
        ' This word does not judge lbTel2 below 100, because lb5b has already moved it to 51.
        If lbTel2.Text = "144" Then
            ' 144 becomes 151, so lbTel2's above-100 chain meets the value lbTel1 reached through
            ' lb5a.
            lbTel2.Text = "151"
            lb5d.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text <> 144 And lbTel2.Text > 100 Then
            picx.Visible = True
            picy.Visible = False
        End If

        If lb5d.ForeColor = Color.Red Then
            picy.Visible = True
            picx.Visible = False
        End If
    End Sub

    Private Sub lb6a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb6a.Click

        ' All four chains pass through this word, and each steps by one: 51 to 52 and 151 to 152
        ' for both counters.
        If lbTel1.Text = "51" Then
            lbTel1.Text = "52"
            lb6a.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "151" Then
            lbTel1.Text = "152"
            lb6a.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        End If
        If lbTel2.Text = "51" Then
            lbTel2.Text = "52"
            lb6a.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "151" Then
            lbTel2.Text = "152"
            lb6a.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        End If

        If lb6a.ForeColor = Color.Red Then
            picy.Visible = True
            picx.Visible = False
        End If
    End Sub

    Private Sub lb6b_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb6b.Click

        If lbTel1.Text = "52" Then
            lbTel1.Text = "53"
            lb6b.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text <> 52 And lbTel1.Text < 100 Then
            picx.Visible = True
            picy.Visible = False
        ElseIf lbTel1.Text = "152" Then
            lbTel1.Text = "153"
            lb6b.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text <> 152 And lbTel1.Text > 100 Then
            picx.Visible = True
            picy.Visible = False
        End If
        If lbTel2.Text = "52" Then
            lbTel2.Text = "53"
            lb6b.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text <> 52 And lbTel2.Text < 100 Then
            picx.Visible = True
            picy.Visible = False
        ElseIf lbTel2.Text = "152" Then
            ' lbTel2 jumps from 152 to 161 while lbTel1 steps only to 153. lbTel2 therefore skips
            ' lb6c and lb6d, and lb6d does not read it.
            lbTel2.Text = "161"
            lb6b.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text <> 152 And lbTel2.Text > 100 Then
            ' For example, lbTel2 at 161, which is already past this word, shows picx here.
            picx.Visible = True
            picy.Visible = False
        End If

        If lb6b.ForeColor = Color.Red Then
            picy.Visible = True
            picx.Visible = False
        End If
    End Sub

    Private Sub lb6c_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb6c.Click

        If lbTel1.Text = "53" Then
            ' 53 becomes 54, which lb6d handles.
            lbTel1.Text = "54"
            lb6c.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text <> 53 And lbTel1.Text < 100 Then
            picx.Visible = True
            picy.Visible = False
        ElseIf lbTel1.Text = "153" Then
            ' 153 becomes 154, which lb6d also handles.
            lbTel1.Text = "154"
            lb6c.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text <> 153 And lbTel1.Text > 100 Then
            picx.Visible = True
            picy.Visible = False
        End If
        ' lbTel2's above-100 chain passes from 152 to 161 in lb6b. It has no match here, so this
        ' word is never an error for that chain.
        If lbTel2.Text = "53" Then
            ' lbTel2 below 100 jumps from 53 to 61, so it passes over lb6d.
            lbTel2.Text = "61"
            lb6c.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text <> 53 And lbTel2.Text < 100 Then
            picx.Visible = True
            picy.Visible = False
        End If

        If lb6c.ForeColor = Color.Red Then
            picy.Visible = True
            picx.Visible = False
        End If
    End Sub

    Private Sub lb6d_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb6d.Click

        ' lbTel2 is not read by this word. Only lbTel1, at 54 or 154, can advance or raise an
        ' error here.
        If lbTel1.Text = "54" Then
            ' After this word both counters meet again at 61 on the below-100 chains and at 161 on
            ' the above-100 chains, so lb7a can step all four chains the same way.
            lbTel1.Text = "61"
            lb6d.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text <> 54 And lbTel1.Text < 100 Then
            picx.Visible = True
            picy.Visible = False
        ElseIf lbTel1.Text = "154" Then
            lbTel1.Text = "161"
            lb6d.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text <> 154 And lbTel1.Text > 100 Then
            picx.Visible = True
            picy.Visible = False
        End If

        If lb6d.ForeColor = Color.Red Then
            picy.Visible = True
            picx.Visible = False
        End If
    End Sub

    Private Sub lb7a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb7a.Click

        ' 61 and 161 become 62 and 162 for both counters, with no error branch.
        If lbTel1.Text = "61" Then
            lbTel1.Text = "62"
            lb7a.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "161" Then
            lbTel1.Text = "162"
            lb7a.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        End If
        If lbTel2.Text = "61" Then
            lbTel2.Text = "62"
            lb7a.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "161" Then
            lbTel2.Text = "162"
            lb7a.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        End If

        If lb7a.ForeColor = Color.Red Then
            picy.Visible = True
            picx.Visible = False
        End If
    End Sub

    Private Sub lb7b_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb7b.Click

        If lbTel1.Text = "62" Then
            ' Both below-100 chains jump from 62 to 71 here, so lb7c and lb7d never handle them.
            lbTel1.Text = "71"
            lb7b.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text <> 62 And lbTel1.Text < 100 Then
            picx.Visible = True
            picy.Visible = False
        ElseIf lbTel1.Text = "162" Then
            ' lbTel1 above 100 goes only to 163, so it still needs lb7c and lb7d.
            lbTel1.Text = "163"
            lb7b.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text <> 162 And lbTel1.Text > 100 Then
            picx.Visible = True
            picy.Visible = False
        End If
        If lbTel2.Text = "62" Then
            lbTel2.Text = "71"
            lb7b.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text <> 62 And lbTel2.Text < 100 Then
            picx.Visible = True
            picy.Visible = False
        ElseIf lbTel2.Text = "162" Then
            ' lbTel2 jumps from 162 to 171 and so goes straight to lb8a.
            lbTel2.Text = "171"
            lb7b.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text <> 162 And lbTel2.Text > 100 Then
            picx.Visible = True
            picy.Visible = False
        End If

        If lb7b.ForeColor = Color.Red Then
            picy.Visible = True
            picx.Visible = False
        End If
    End Sub

    Private Sub lb7c_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb7c.Click

        ' Only lbTel1's above-100 chain uses this word. lbTel2 and the below-100 value of lbTel1
        ' are ignored.
        If lbTel1.Text = "163" Then
            lbTel1.Text = "164"
            lb7c.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text <> 163 And lbTel1.Text > 100 Then
            ' lbTel1 at 171, which is past this word but still above 100, shows picx here.
            picx.Visible = True
            picy.Visible = False
        End If

        If lb7c.ForeColor = Color.Red Then
            picy.Visible = True
            picx.Visible = False
        End If
    End Sub

    Private Sub lb7d_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb7d.Click

        ' This completes the lbTel1 above-100 chain from 161: lb7a to 162, lb7b to 163, lb7c to
        ' 164, here to 171, then lb8a to 172.
        If lbTel1.Text = "164" Then
            lbTel1.Text = "171"
            lb7d.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text <> 164 And lbTel1.Text > 100 Then
            ' lbTel1 at 163, one word early, also shows picx, because 163 <> 164 and 163 > 100.
            picx.Visible = True
            picy.Visible = False
        End If

        If lb7d.ForeColor = Color.Red Then
            picy.Visible = True
            picx.Visible = False
        End If
    End Sub

    Private Sub lb8a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb8a.Click

        ' Both chains of both counters end in this word. 71 becomes 72 and 171 becomes 172, with
        ' no error branch.
        If lbTel1.Text = "71" Then
            ' None of these handlers matches 72 or 172, so a counter there no longer advances.
            ' Range tests still apply to it: lbTel1 at 72 shows picx in lb5b, and at 172 it shows
            ' picx in lb3c.
            lbTel1.Text = "72"
            lb8a.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "171" Then
            lbTel1.Text = "172"
            lb8a.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        End If
        If lbTel2.Text = "71" Then
            lbTel2.Text = "72"
            lb8a.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "171" Then
            lbTel2.Text = "172"
            lb8a.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        End If

        ' This check leaves picy showing after any click on this word once it is red, even when
        ' both counters already sit at 72 or 172.
        If lb8a.ForeColor = Color.Red Then
            picy.Visible = True
            picx.Visible = False
        End If
    End Sub

End Class
