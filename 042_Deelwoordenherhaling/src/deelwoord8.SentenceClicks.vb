' Runs an ordered clicking exercise over sentence parts, using lbTel1.Text as a numeric counter
' that every part handler reads and each correct click moves on. The value is ten times the number
' of finished sentences plus the position of the next part, from 1 to 82 in round one and 101 to
' 182 in round two, so 111 means round two, sentence 2, part a. A part handler advances only on
' the one or two values that name it, turns its part red and shows goedx with goed1 or goed2.
' Out-of-order clicks on most later parts show picx, and a closing check shows picy once a part is
' red.
Partial Public Class deelwoord8
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The labels lb1 to lb10 are never a correct choice. Clicking one always shows fout0 and foutx
    ''' and hides both picx and picy, whatever the counter holds.
    ''' </summary>
    Private Sub lb1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb1.Click
        ' Nothing in this class hides fout0 or foutx again, so after one click on any of these
        ' labels both stay shown through later correct clicks. Only picx and picy are switched
        ' back, and that happens in the part handlers.
        fout0.Visible = True : picx.Visible = False : picy.Visible = False : foutx.Visible = True

    End Sub
    ''' <summary>
    ''' lb2 to lb10 repeat lb1 exactly. They differ only in the label whose Click event they handle,
    ''' and none of them reads or changes lbTel1.
    ''' </summary>
    Private Sub lb2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb2.Click
        fout0.Visible = True : picx.Visible = False : picy.Visible = False : foutx.Visible = True

    End Sub
    Private Sub lb3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb3.Click
        fout0.Visible = True : picx.Visible = False : picy.Visible = False : foutx.Visible = True

    End Sub
    Private Sub lb4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb4.Click
        fout0.Visible = True : picx.Visible = False : picy.Visible = False : foutx.Visible = True

    End Sub
    Private Sub lb5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb5.Click
        fout0.Visible = True : picx.Visible = False : picy.Visible = False : foutx.Visible = True

    End Sub
    Private Sub lb6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb6.Click
        fout0.Visible = True : picx.Visible = False : picy.Visible = False : foutx.Visible = True

    End Sub
    Private Sub lb7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb7.Click
        fout0.Visible = True : picx.Visible = False : picy.Visible = False : foutx.Visible = True

    End Sub
    Private Sub lb8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb8.Click
        fout0.Visible = True : picx.Visible = False : picy.Visible = False : foutx.Visible = True

    End Sub
    Private Sub lb9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb9.Click
        fout0.Visible = True : picx.Visible = False : picy.Visible = False : foutx.Visible = True

    End Sub
    Private Sub lb10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb10.Click
        fout0.Visible = True : picx.Visible = False : picy.Visible = False : foutx.Visible = True

    End Sub


    Private Sub lb1a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb1a.Click
        ' Handlers for the first part of a sentence have no wrong-order branch. Clicking such a
        ' part out of turn changes nothing, unless the part is already red.
        If lbTel1.Text = "1" Then
            ' A correct step alternates between goed1 and goed2. Nothing in this class hides them
            ' again, so after two correct clicks both stay visible.
            lbTel1.Text = "2" : lb1a.ForeColor = Color.Red : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel1.Text = "101" Then
            ' Neither branch touches picx or picy. A correct click still ends with picy shown,
            ' because the part has just turned red and the check below runs next.
            lbTel1.Text = "102" : lb1a.ForeColor = Color.Red : goed1.Visible = True : goedx.Visible = True
        End If
        ' This check must run after the branches above so that it overrides them. Once a part is
        ' red, any click on it shows picy and hides picx, even if a branch just showed picx.
        If lb1a.ForeColor = Color.Red Then picy.Visible = True : picx.Visible = False
    End Sub
    Private Sub lb1b_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb1b.Click
        ' The range tests compare Text with a number, which makes Visual Basic convert the text to
        ' a number, so the counter has to hold digits. A correct click is only the exact value 2
        ' in round one or 102 in round two.
        If lbTel1.Text = "2" Then
            lbTel1.Text = "3" : lb1b.ForeColor = Color.Red : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel1.Text <> 2 And lbTel1.Text < 3 Then
            picx.Visible = True : picy.Visible = False
        ElseIf lbTel1.Text = "102" Then
            lbTel1.Text = "103" : lb1b.ForeColor = Color.Red : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel1.Text <> 102 And lbTel1.Text < 103 Then
            ' This branch also catches round-one counters. Counter 11 fails 11 < 3 in the first
            ' range test but passes 11 <> 102 and 11 < 103 here, so picx shows. In effect, any
            ' counter below 103 other than 2 and 102 shows picx, and 103 or more reaches no
            ' branch.
            picx.Visible = True : picy.Visible = False
        End If
        If lb1b.ForeColor = Color.Red Then picy.Visible = True : picx.Visible = False
    End Sub
    Private Sub lb1c_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb1c.Click
        If lbTel1.Text = "3" Then
            ' The last part of a sentence jumps to the next ten: 3 becomes 11, which is sentence
            ' 2, part a.
            lbTel1.Text = "11" : lb1c.ForeColor = Color.Red : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel1.Text <> 3 And lbTel1.Text < 4 Then
            picx.Visible = True : picy.Visible = False
        ElseIf lbTel1.Text = "103" Then
            ' The same jump in round two: 103 becomes 111.
            lbTel1.Text = "111" : lb1c.ForeColor = Color.Red : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel1.Text <> 103 And lbTel1.Text < 104 Then
            ' The same pattern as lb1b, one step later. Any counter below 104 except 3 and 103
            ' shows picx, for example 50 through this second range test. Counters of 104 and above
            ' change nothing here unless lb1c is red.
            picx.Visible = True : picy.Visible = False
        End If
        If lb1c.ForeColor = Color.Red Then picy.Visible = True : picx.Visible = False
    End Sub


    Private Sub lb2a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb2a.Click
        If lbTel1.Text = "11" Then
            lbTel1.Text = "12" : lb2a.ForeColor = Color.Red : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel1.Text = "111" Then
            lbTel1.Text = "112" : lb2a.ForeColor = Color.Red : goed2.Visible = True : goedx.Visible = True
        End If
        If lb2a.ForeColor = Color.Red Then picy.Visible = True : picx.Visible = False
    End Sub
    Private Sub lb2b_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb2b.Click
        If lbTel1.Text = "12" Then
            ' In round one, sentence 2 has only two parts, so 12 goes straight to 21.
            lbTel1.Text = "21" : lb2b.ForeColor = Color.Red : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel1.Text <> 12 And lbTel1.Text < 21 Then
            picx.Visible = True : picy.Visible = False
        ElseIf lbTel1.Text = "112" Then
            ' In round two, sentence 2 has three parts, so 112 only moves to 113 and lb2c takes
            ' the next step.
            lbTel1.Text = "113" : lb2b.ForeColor = Color.Red : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel1.Text <> 112 And lbTel1.Text < 113 Then
            ' Counter 50 fails 50 < 21 above but passes 50 <> 112 and 50 < 113 here. So any
            ' counter below 113 except 12 and 112 shows picx, round-one values past 21 included.
            picx.Visible = True : picy.Visible = False
        End If
        If lb2b.ForeColor = Color.Red Then picy.Visible = True : picx.Visible = False
    End Sub
    Private Sub lb2c_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb2c.Click
        ' lb2c only counts in round two, where 113 becomes 121. A round-one counter below 114
        ' takes the next branch and shows picx.
        If lbTel1.Text = "113" Then
            lbTel1.Text = "121" : lb2c.ForeColor = Color.Red : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel1.Text <> 113 And lbTel1.Text < 114 Then
            picx.Visible = True : picy.Visible = False
        End If
        If lb2c.ForeColor = Color.Red Then picy.Visible = True : picx.Visible = False
    End Sub


    ''' <summary>
    ''' Each part shows the same one of goed1 and goed2 in both rounds. The pattern alternates
    ''' strictly only in round two: in round one, lb2b and lb3a both show goed1, because lb2c is
    ''' skipped there.
    ''' </summary>
    Private Sub lb3a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb3a.Click
        If lbTel1.Text = "21" Then
            lbTel1.Text = "22" : lb3a.ForeColor = Color.Red : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel1.Text = "121" Then
            lbTel1.Text = "122" : lb3a.ForeColor = Color.Red : goed1.Visible = True : goedx.Visible = True
        End If
        If lb3a.ForeColor = Color.Red Then picy.Visible = True : picx.Visible = False
    End Sub
    Private Sub lb3b_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb3b.Click
        If lbTel1.Text = "22" Then
            lbTel1.Text = "23" : lb3b.ForeColor = Color.Red : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel1.Text <> 22 And lbTel1.Text < 23 Then
            picx.Visible = True : picy.Visible = False
        ElseIf lbTel1.Text = "122" Then
            lbTel1.Text = "123" : lb3b.ForeColor = Color.Red : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel1.Text <> 122 And lbTel1.Text < 123 Then
            picx.Visible = True : picy.Visible = False
        End If
        If lb3b.ForeColor = Color.Red Then picy.Visible = True : picx.Visible = False
    End Sub
    Private Sub lb3c_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb3c.Click
        If lbTel1.Text = "23" Then
            ' Sentence 3 has three parts in both rounds, so 23 jumps to 31 and 123 jumps to 131,
            ' the first part of sentence 4.
            lbTel1.Text = "31" : lb3c.ForeColor = Color.Red : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel1.Text <> 23 And lbTel1.Text < 31 Then
            picx.Visible = True : picy.Visible = False
        ElseIf lbTel1.Text = "123" Then
            lbTel1.Text = "131" : lb3c.ForeColor = Color.Red : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel1.Text <> 123 And lbTel1.Text < 131 Then
            picx.Visible = True : picy.Visible = False
        End If
        If lb3c.ForeColor = Color.Red Then picy.Visible = True : picx.Visible = False
    End Sub


    Private Sub lb4a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb4a.Click
        If lbTel1.Text = "31" Then
            lbTel1.Text = "32" : lb4a.ForeColor = Color.Red : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel1.Text = "131" Then
            lbTel1.Text = "132" : lb4a.ForeColor = Color.Red : goed2.Visible = True : goedx.Visible = True
        End If
        If lb4a.ForeColor = Color.Red Then picy.Visible = True : picx.Visible = False
    End Sub
    Private Sub lb4b_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb4b.Click
        If lbTel1.Text = "32" Then
            lbTel1.Text = "33" : lb4b.ForeColor = Color.Red : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel1.Text <> 32 And lbTel1.Text < 33 Then
            picx.Visible = True : picy.Visible = False
        ElseIf lbTel1.Text = "132" Then
            lbTel1.Text = "133" : lb4b.ForeColor = Color.Red : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel1.Text <> 132 And lbTel1.Text < 133 Then
            picx.Visible = True : picy.Visible = False
        End If
        If lb4b.ForeColor = Color.Red Then picy.Visible = True : picx.Visible = False
    End Sub
    ''' <summary>
    ''' lb4c ends sentence 4 in both rounds. Any counter below 141 other than 33 and 133 shows picx
    ''' through one of the two range tests. At counter 41, after lb4c has already turned red, picx
    ''' shows first, and then the red check below switches to picy and hides picx.
    ''' </summary>
    Private Sub lb4c_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb4c.Click
        If lbTel1.Text = "33" Then
            lbTel1.Text = "41" : lb4c.ForeColor = Color.Red : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel1.Text <> 33 And lbTel1.Text < 41 Then
            picx.Visible = True : picy.Visible = False
        ElseIf lbTel1.Text = "133" Then
            lbTel1.Text = "141" : lb4c.ForeColor = Color.Red : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel1.Text <> 133 And lbTel1.Text < 141 Then
            picx.Visible = True : picy.Visible = False
        End If
        If lb4c.ForeColor = Color.Red Then picy.Visible = True : picx.Visible = False
    End Sub


    Private Sub lb5a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb5a.Click
        If lbTel1.Text = "41" Then
            lbTel1.Text = "42" : lb5a.ForeColor = Color.Red : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel1.Text = "141" Then
            lbTel1.Text = "142" : lb5a.ForeColor = Color.Red : goed1.Visible = True : goedx.Visible = True
        End If
        If lb5a.ForeColor = Color.Red Then picy.Visible = True : picx.Visible = False
    End Sub
    Private Sub lb5b_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb5b.Click
        If lbTel1.Text = "42" Then
            lbTel1.Text = "43" : lb5b.ForeColor = Color.Red : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel1.Text <> 42 And lbTel1.Text < 43 Then
            picx.Visible = True : picy.Visible = False
        ElseIf lbTel1.Text = "142" Then
            lbTel1.Text = "143" : lb5b.ForeColor = Color.Red : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel1.Text <> 142 And lbTel1.Text < 143 Then
            picx.Visible = True : picy.Visible = False
        End If
        If lb5b.ForeColor = Color.Red Then picy.Visible = True : picx.Visible = False
    End Sub
    Private Sub lb5c_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb5c.Click
        If lbTel1.Text = "43" Then
            ' In round one, sentence 5 ends here: 43 becomes 51.
            lbTel1.Text = "51" : lb5c.ForeColor = Color.Red : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel1.Text <> 43 And lbTel1.Text < 51 Then
            picx.Visible = True : picy.Visible = False
        ElseIf lbTel1.Text = "143" Then
            ' In round two, sentence 5 has a fourth part, lb5d, so 143 becomes 144 instead of 151.
            lbTel1.Text = "144" : lb5c.ForeColor = Color.Red : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel1.Text <> 143 And lbTel1.Text < 144 Then
            picx.Visible = True : picy.Visible = False
        End If
        If lb5c.ForeColor = Color.Red Then picy.Visible = True : picx.Visible = False
    End Sub
    Private Sub lb5d_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb5d.Click
        ' lb5d only advances the counter in round two, where 144 becomes 151.
        If lbTel1.Text = "144" Then
            lbTel1.Text = "151" : lb5d.ForeColor = Color.Red : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel1.Text <> 144 And lbTel1.Text < 151 Then
            ' Any counter below 151 other than 144 lands here, round-one counters included, so
            ' clicking lb5d at counter 43 shows picx.
            picx.Visible = True : picy.Visible = False
        End If
        If lb5d.ForeColor = Color.Red Then picy.Visible = True : picx.Visible = False
    End Sub


    Private Sub lb6a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb6a.Click
        If lbTel1.Text = "51" Then
            lbTel1.Text = "52" : lb6a.ForeColor = Color.Red : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel1.Text = "151" Then
            lbTel1.Text = "152" : lb6a.ForeColor = Color.Red : goed1.Visible = True : goedx.Visible = True
        End If
        If lb6a.ForeColor = Color.Red Then picy.Visible = True : picx.Visible = False
    End Sub
    Private Sub lb6b_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb6b.Click
        If lbTel1.Text = "52" Then
            lbTel1.Text = "53" : lb6b.ForeColor = Color.Red : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel1.Text <> 52 And lbTel1.Text < 100 Then
            ' From sentence 6 on, the range tests split the rounds at 100 and have no upper bound.
            ' Any round-one counter other than 52 shows picx here, later ones such as 72 included.
            picx.Visible = True : picy.Visible = False
        ElseIf lbTel1.Text = "152" Then
            lbTel1.Text = "153" : lb6b.ForeColor = Color.Red : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel1.Text <> 152 And lbTel1.Text > 100 Then
            ' Any counter above 100 other than 152 shows picx, 182 included. A counter of exactly
            ' 100 passes neither range test and changes nothing.
            picx.Visible = True : picy.Visible = False
        End If
        If lb6b.ForeColor = Color.Red Then picy.Visible = True : picx.Visible = False
    End Sub
    Private Sub lb6c_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb6c.Click
        If lbTel1.Text = "53" Then
            lbTel1.Text = "61" : lb6c.ForeColor = Color.Red : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel1.Text <> 53 And lbTel1.Text < 100 Then
            ' lb6c splits at 100 the same way as lb6b. Apart from the two correct values, 53 and
            ' 153, only a counter of exactly 100 skips picx.
            picx.Visible = True : picy.Visible = False
        ElseIf lbTel1.Text = "153" Then
            lbTel1.Text = "161" : lb6c.ForeColor = Color.Red : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel1.Text <> 153 And lbTel1.Text > 100 Then
            picx.Visible = True : picy.Visible = False
        End If
        If lb6c.ForeColor = Color.Red Then picy.Visible = True : picx.Visible = False
    End Sub


    Private Sub lb7a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb7a.Click
        If lbTel1.Text = "61" Then
            lbTel1.Text = "62" : lb7a.ForeColor = Color.Red : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel1.Text = "161" Then
            lbTel1.Text = "162" : lb7a.ForeColor = Color.Red : goed2.Visible = True : goedx.Visible = True
        End If
        If lb7a.ForeColor = Color.Red Then picy.Visible = True : picx.Visible = False
    End Sub
    Private Sub lb7b_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb7b.Click
        If lbTel1.Text = "62" Then
            lbTel1.Text = "63" : lb7b.ForeColor = Color.Red : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel1.Text <> 62 And lbTel1.Text < 100 Then
            picx.Visible = True : picy.Visible = False
        ElseIf lbTel1.Text = "162" Then
            lbTel1.Text = "163" : lb7b.ForeColor = Color.Red : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel1.Text <> 162 And lbTel1.Text > 100 Then
            picx.Visible = True : picy.Visible = False
        End If
        If lb7b.ForeColor = Color.Red Then picy.Visible = True : picx.Visible = False
    End Sub
    Private Sub lb7c_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb7c.Click
        If lbTel1.Text = "63" Then
            lbTel1.Text = "71" : lb7c.ForeColor = Color.Red : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel1.Text <> 63 And lbTel1.Text < 100 Then
            picx.Visible = True : picy.Visible = False
        ElseIf lbTel1.Text = "163" Then
            ' Sentence 7 has three parts in both rounds, so 163 jumps to 171, just as 63 jumps to
            ' 71 in round one.
            lbTel1.Text = "171" : lb7c.ForeColor = Color.Red : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel1.Text <> 163 And lbTel1.Text > 100 Then
            picx.Visible = True : picy.Visible = False
        End If
        If lb7c.ForeColor = Color.Red Then picy.Visible = True : picx.Visible = False
    End Sub


    Private Sub lb8a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb8a.Click
        If lbTel1.Text = "71" Then
            lbTel1.Text = "72" : lb8a.ForeColor = Color.Red : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel1.Text = "171" Then
            lbTel1.Text = "172" : lb8a.ForeColor = Color.Red : goed1.Visible = True : goedx.Visible = True
        End If
        If lb8a.ForeColor = Color.Red Then picy.Visible = True : picx.Visible = False
    End Sub
    Private Sub lb8b_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb8b.Click
        If lbTel1.Text = "72" Then
            ' In round one, sentence 8 has two parts, so 72 becomes 81, and lb8c and lb8d play no
            ' part there.
            lbTel1.Text = "81" : lb8b.ForeColor = Color.Red : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel1.Text <> 72 And lbTel1.Text < 100 Then
            picx.Visible = True : picy.Visible = False
        ElseIf lbTel1.Text = "172" Then
            ' In round two, sentence 8 goes on with lb8c, so 172 only moves to 173 rather than
            ' jumping to 181.
            lbTel1.Text = "173" : lb8b.ForeColor = Color.Red : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel1.Text <> 172 And lbTel1.Text > 100 Then
            picx.Visible = True : picy.Visible = False
        End If
        If lb8b.ForeColor = Color.Red Then picy.Visible = True : picx.Visible = False
    End Sub
    Private Sub lb8c_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb8c.Click
        ' lb8c and lb8d only count in round two: 173 becomes 174, then 181. Round-one counters
        ' match neither branch, so clicking these parts then does nothing unless they are red.
        If lbTel1.Text = "173" Then
            lbTel1.Text = "174" : lb8c.ForeColor = Color.Red : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel1.Text <> 173 And lbTel1.Text > 100 Then
            ' Any round-two counter other than 173 shows picx. At 174, lb8c is already red from
            ' the step before, so the check below switches the pictures back to picy.
            picx.Visible = True : picy.Visible = False
        End If
        If lb8c.ForeColor = Color.Red Then picy.Visible = True : picx.Visible = False
    End Sub
    Private Sub lb8d_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb8d.Click
        If lbTel1.Text = "174" Then
            lbTel1.Text = "181" : lb8d.ForeColor = Color.Red : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel1.Text <> 174 And lbTel1.Text > 100 Then
            ' Counter 173 passes both tests here and shows picx. lb8d has to wait until lb8c has
            ' moved the counter to 174.
            picx.Visible = True : picy.Visible = False
        End If
        If lb8d.ForeColor = Color.Red Then picy.Visible = True : picx.Visible = False
    End Sub


    ''' <summary>
    ''' lb9a checks 81 and 181 the way lb1a checks 1 and 101. It shows goed1 because the step before
    ''' it, lb8b in round one or lb8d in round two, showed goed2.
    ''' </summary>
    Private Sub lb9a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb9a.Click
        If lbTel1.Text = "81" Then
            ' This is the last step of each round: 81 becomes 82 and 181 becomes 182. No handler
            ' in this class checks for 82 or 182, so further correct clicks are impossible after
            ' this, and only red parts still show picy.
            lbTel1.Text = "82" : lb9a.ForeColor = Color.Red : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel1.Text = "181" Then
            lbTel1.Text = "182" : lb9a.ForeColor = Color.Red : goed1.Visible = True : goedx.Visible = True
        End If
        If lb9a.ForeColor = Color.Red Then picy.Visible = True : picx.Visible = False
    End Sub

End Class
