' Click handlers for two exercises on this form, with all state kept in the texts, colours and
' visibility of its labels. In the first exercise, lb7b through lb10b treat the texts of lbTel1
' and lbTel2 as step counters. Each handler advances a counter only when it holds the exact value
' the previous part wrote, writes the value the next part waits for, turns its own label red and
' shows goed1 or goed2 with goedx, so the parts must be clicked in order. lb7b, lb8b, lb9b and
' lb10b also show picx and hide picy for other counter values. In the second exercise, lb1y
' through lb12y read lbTel3, lbTel4 and lbTel5 to decide whether a click is right: a right click
' hides the label and shows goed1 or goed2 with goedx, and any other click shows fout1 and foutx.
Partial Public Class persoonsvormen
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Tests lbTel1 and lbTel2 in two separate If blocks, so one click can advance both counters.
    ''' lbTel1 moves from "62" to "71" or from "162" to "171", and lbTel2 moves from "62" to "71" or
    ''' from "262" to "271". The colour check at the end decides whether picx or picy is left
    ''' showing.
    ''' </summary>
    Private Sub lb7b_Click_1(sender As Object, e As System.EventArgs) Handles lb7b.Click
        'kleur wijzigen; telwaarde wijzigen; goed rechterkolom laten zien.; picx.visible = false
        If lbTel1.Text = "62" Then
            lbTel1.Text = "71"
            lb7b.ForeColor = System.Drawing.Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text <> "62" And lbTel1.Text < 100 Then 'voor alle waarden onder 100 
            ' Any other value below 100, for example "53", counts as a click out of order. The red
            ' check at the end can still override this.
            picx.Visible = True
            picy.Visible = False
        ElseIf lbTel1.Text = "162" Then
            lbTel1.Text = "171"
            lb7b.ForeColor = System.Drawing.Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text <> "162" And lbTel1.Text > 100 Then    'voor alle waarden boven 100 
            ' Values above 100 other than "162", such as "181", are flagged. Exactly "100" passes
            ' neither < 100 nor > 100, because both tests are strict, so lbTel1 "100" triggers no
            ' branch at all.
            picx.Visible = True
            picy.Visible = False
        End If

        ' This block runs whatever the lbTel1 block did. For lbTel2, values from 100 to 200, such
        ' as "162", match no branch, because the only upper range test starts above 200.
        If lbTel2.Text = "62" Then
            lbTel2.Text = "71"
            lb7b.ForeColor = System.Drawing.Color.Red
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text <> "62" And lbTel2.Text < 100 Then 'voor alle waarden onder 100 
            picx.Visible = True
            picy.Visible = False
        ElseIf lbTel2.Text = "262" Then
            lbTel2.Text = "271"
            lb7b.ForeColor = System.Drawing.Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text <> "262" And lbTel2.Text > 200 Then 'voor alle waarden boven 200
            picx.Visible = True
            picy.Visible = False

        End If
        ' Red means this label has been answered, on this click or an earlier one, since no
        ' handler in this file restores its colour. Example: lbTel1 "62" and lbTel2 "5" make
        ' lbTel1 "71" and the label red. The lbTel2 block then shows picx, and this check replaces
        ' it with picy again.
        If lb7b.ForeColor = Color.Red Then
            picy.Visible = True
            picx.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' A single ElseIf chain over lbTel1 and then lbTel2, so at most one counter advances per
    ''' click, and lbTel1 wins when both qualify. There is no wrong-click branch: any other counter
    ''' value changes nothing here except through the red check at the end.
    ''' </summary>
    Private Sub lb8a_Click_1(sender As Object, e As System.EventArgs) Handles lb8a.Click
        'kleur wijzigen; telwaarde wijzigen; 
        If lbTel1.Text = "71" Then
            lbTel1.Text = "81"
            lb8a.ForeColor = System.Drawing.Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "171" Then
            lbTel1.Text = "181"
            lb8a.ForeColor = System.Drawing.Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "71" Then
            ' On the lbTel2 track the ones digit goes from 1 to 2 instead of jumping to "81", so
            ' lb8b, which waits for "72", must be clicked before lb9a. On the lbTel1 track, lb8a
            ' goes straight to the next tens value.
            lbTel2.Text = "72"
            lb8a.ForeColor = System.Drawing.Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "171" Then
            lbTel2.Text = "172"
            lb8a.ForeColor = System.Drawing.Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "271" Then
            lbTel2.Text = "272"
            lb8a.ForeColor = System.Drawing.Color.Red
            goed1.Visible = True
            goedx.Visible = True
        End If
        ' Also runs on repeat clicks after the label is already red, which show picy again even
        ' though no counter moved.
        If lb8a.ForeColor = Color.Red Then
            picy.Visible = True
            picx.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Reads only lbTel2 and never tests lbTel1, so while the lbTel1 track is active, this label's
    ''' response depends only on what lbTel2 holds. It finishes the step lb8a starts on lbTel2; for
    ''' example, "172" becomes "181".
    ''' </summary>
    Private Sub lb8b_Click_1(sender As Object, e As System.EventArgs) Handles lb8b.Click
        'kleur wijzigen; telwaarde wijzigen; goed rechterkolom laten zien.; picx.visible = false
        If lbTel2.Text = "72" Then
            lbTel2.Text = "81"
            lb8b.ForeColor = System.Drawing.Color.Red
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text <> "72" And lbTel2.Text < 100 Then 'voor alle waarden onder 100 
            ' As in lb7b, every test after the first converts the lbTel2 text to a number. "100"
            ' and "200" sit on the strict boundaries and match no branch.
            picx.Visible = True
            picy.Visible = False
        ElseIf lbTel2.Text = "172" Then
            lbTel2.Text = "181"
            lb8b.ForeColor = System.Drawing.Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text <> "172" And lbTel2.Text > 100 And lbTel2.Text < 200 Then  'voor alle waarden tusen 100 en 200
            ' A value strictly between 100 and 200 other than "172" is flagged. Example: clicking
            ' lb8b again after it already wrote "181" shows picx here, and the red check below
            ' then brings picy back.
            picx.Visible = True
            picy.Visible = False
        ElseIf lbTel2.Text = "272" Then
            lbTel2.Text = "281"
            lb8b.ForeColor = System.Drawing.Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text <> "272" And lbTel2.Text > 200 Then    'voor alle waarden boven 200 e.d.
            picx.Visible = True
            picy.Visible = False
        End If
        If lb8b.ForeColor = Color.Red Then
            picy.Visible = True
            picx.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Same single-chain shape as lb8a. On lbTel2 only the 2xx track stops at the intermediate
    ''' "282", which lb9b then consumes; the other tracks jump straight to their x91 value.
    ''' </summary>
    Private Sub lb9a_Click_1(sender As Object, e As System.EventArgs) Handles lb9a.Click
        'kleur wijzigen; telwaarde wijzigen; 

        If lbTel1.Text = "81" Then
            lbTel1.Text = "91"
            lb9a.ForeColor = System.Drawing.Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "181" Then
            lbTel1.Text = "191"
            lb9a.ForeColor = System.Drawing.Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "81" Then
            lbTel2.Text = "91"
            lb9a.ForeColor = System.Drawing.Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "181" Then
            lbTel2.Text = "191"
            lb9a.ForeColor = System.Drawing.Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "281" Then
            lbTel2.Text = "282"
            lb9a.ForeColor = System.Drawing.Color.Red
            goed1.Visible = True
            goedx.Visible = True
        End If
        If lb9a.ForeColor = Color.Red Then
            picy.Visible = True
            picx.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Acts only on lbTel2 values above 200: "282" becomes "291", and any other value above 200
    ''' shows picx. At 200 or below, and for every lbTel1 state, nothing changes unless the label is
    ''' already red.
    ''' </summary>
    Private Sub lb9b_Click_1(sender As Object, e As System.EventArgs) Handles lb9b.Click
        'kleur wijzigen; telwaarde wijzigen; 
        If lbTel2.Text = "282" Then
            lbTel2.Text = "291"
            lb9b.ForeColor = System.Drawing.Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text <> "282" And lbTel2.Text > 200 Then
            picx.Visible = True
            picy.Visible = False
        End If
        If lb9b.ForeColor = Color.Red Then
            picy.Visible = True
            picx.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' On lbTel1, "91" pauses at "92" for lb10b, while "191" jumps straight to "200". On lbTel2,
    ''' every track pauses at its x92 value, so lb10b must follow.
    ''' </summary>
    Private Sub lb10a_Click_1(sender As Object, e As System.EventArgs) Handles lb10a.Click
        'kleur wijzigen; telwaarde wijzigen; 

        If lbTel1.Text = "91" Then
            lbTel1.Text = "92"
            lb10a.ForeColor = System.Drawing.Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "191" Then
            lbTel1.Text = "200"
            lb10a.ForeColor = System.Drawing.Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "91" Then
            lbTel2.Text = "92"
            lb10a.ForeColor = System.Drawing.Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "191" Then
            lbTel2.Text = "192"
            lb10a.ForeColor = System.Drawing.Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "291" Then
            lbTel2.Text = "292"
            lb10a.ForeColor = System.Drawing.Color.Red
            goed1.Visible = True
            goedx.Visible = True
        End If
        If lb10a.ForeColor = Color.Red Then
            picy.Visible = True
            picx.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Ends the sequence by writing round values: lbTel1 "92" becomes "100", and lbTel2 "92", "192"
    ''' and "292" become "100", "200" and "300". As in lb7b, the lbTel1 and lbTel2 blocks run
    ''' independently, so both counters can finish on one click.
    ''' </summary>
    Private Sub lb10b_Click_1(sender As Object, e As System.EventArgs) Handles lb10b.Click
        'kleur wijzigen; telwaarde wijzigen; goed rechterkolom laten zien.; picx.visible = false
        If lbTel1.Text = "92" Then
            lbTel1.Text = "100"
            lb10b.ForeColor = System.Drawing.Color.Red
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text <> "92" And lbTel1.Text < 100 Then 'voor alle waarden onder 100 
            ' Example: lbTel1 at "81" means lb9a has not been clicked yet, so the click is
            ' flagged.
            picx.Visible = True
            picy.Visible = False
        End If
        If lbTel2.Text = "92" Then
            lbTel2.Text = "100"
            lb10b.ForeColor = System.Drawing.Color.Red
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text <> "92" And lbTel2.Text < 100 Then 'voor alle waarden onder 100 
            picx.Visible = True
            picy.Visible = False
        ElseIf lbTel2.Text = "192" Then
            lbTel2.Text = "200"
            lb10b.ForeColor = System.Drawing.Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text <> "192" And lbTel2.Text > 100 And lbTel2.Text < 200 Then
            picx.Visible = True
            picy.Visible = False
        ElseIf lbTel2.Text = "292" Then
            lbTel2.Text = "300"
            lb10b.ForeColor = System.Drawing.Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text <> "292" And lbTel2.Text > 200 Then
            ' After completion, lbTel2 "300" lands here as a value above 200, so a further click
            ' shows picx until the red check puts picy back. "100" and "200" match no branch at
            ' all.
            picx.Visible = True
            picy.Visible = False
        End If
        If lb10b.ForeColor = Color.Red Then
            picy.Visible = True
            picx.Visible = False
        End If
    End Sub


    'oefening 3.1; alt 2-drops.
    Private Sub lb1y_Click(sender As Object, e As System.EventArgs) Handles lb1y.Click
        'oefenig 1.1
        If lbTel3.Text = "1" Then         'jij
            ' The ElseIf chain tests lbTel3, then lbTel4, then lbTel5, and the first match
            ' decides; later selectors are read only when earlier ones hold values this chain does
            ' not accept. Only string equality is used, so text that is not a number simply fails
            ' to match and never reaches a numeric conversion.
            lb1y.Visible = False
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "4" Then
            lb1y.Visible = False
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "1" Then         'jullie
            lb1y.Visible = False
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "4" Then
            lb1y.Visible = False
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "1" Then         'jullie
            lb1y.Visible = False
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "4" Then
            lb1y.Visible = False
            goed1.Visible = True
            goedx.Visible = True
        Else
            ' Reached only when none of the six accepted values is present. The label stays
            ' visible, so it can be clicked again. No handler in this file hides fout1, foutx,
            ' goed1 or goed2 again, so an earlier result stays on screen.
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    Private Sub lb2y_Click(sender As Object, e As System.EventArgs) Handles lb2y.Click
        'oefenig 1.1
        If lbTel3.Text = "2" Then         'het
            ' The accepted values differ per selector: "2" or "3" for lbTel3 and lbTel4, but "1"
            ' or "4" for lbTel5.
            lb2y.Visible = False
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "3" Then
            lb2y.Visible = False
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "2" Then         'ze
            lb2y.Visible = False
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "3" Then         'ze
            lb2y.Visible = False
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "1" Then         'zij
            lb2y.Visible = False
            ' Unlike the earlier branches of this handler, a hit through lbTel5 shows goed2 rather
            ' than goed1.
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "4" Then         'zij
            lb2y.Visible = False
            goed2.Visible = True
            goedx.Visible = True
        Else
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    Private Sub lb3y_Click(sender As Object, e As System.EventArgs) Handles lb3y.Click
        'oefenig 1.1

        If lbTel3.Text = "1" Then         'jij
            ' Which indicator appears is chosen per branch, not per label: here lbTel3 and lbTel4
            ' hits show goed2, and lbTel5 hits show goed1.
            lb3y.Visible = False
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "4" Then         'jij
            lb3y.Visible = False
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "2" Then
            lb3y.Visible = False
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "4" Then
            lb3y.Visible = False
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "2" Then         'wij
            lb3y.Visible = False
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "3" Then         'wij
            lb3y.Visible = False
            goed1.Visible = True
            goedx.Visible = True
        Else
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub
    Private Sub lb4y_Click(sender As Object, e As System.EventArgs) Handles lb4y.Click
        'oefenig 1.1
        If lbTel3.Text = "1" Then         'jij
            ' The accepted pairs need not match across selectors: lbTel3 takes "1" or "4", lbTel4
            ' takes "1" or "3", and lbTel5 takes "2" or "3".
            lb4y.Visible = False
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "4" Then         'jij
            lb4y.Visible = False
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "1" Then
            lb4y.Visible = False
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "3" Then
            lb4y.Visible = False
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "2" Then         'wij
            lb4y.Visible = False
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "3" Then         'wij
            lb4y.Visible = False
            goed2.Visible = True
            goedx.Visible = True
        Else
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub
    Private Sub lb5y_Click(sender As Object, e As System.EventArgs) Handles lb5y.Click
        'oefenig 1.1
        If lbTel3.Text = "2" Then         'jij
            lb5y.Visible = False
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "3" Then         'jij
            lb5y.Visible = False
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "1" Then
            lb5y.Visible = False
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "4" Then
            ' Example: lbTel3 "1" fails both lbTel3 tests, so the chain moves on, and lbTel4 "4"
            ' then hides lb5y and shows goed1.
            lb5y.Visible = False
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "1" Then         'wij
            ' lbTel5 is tested only when lbTel3 is neither "2" nor "3" and lbTel4 is neither "1"
            ' nor "4".
            lb5y.Visible = False
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "3" Then         'wij
            lb5y.Visible = False
            goed1.Visible = True
            goedx.Visible = True
        Else
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub
    Private Sub lb6y_Click(sender As Object, e As System.EventArgs) Handles lb6y.Click
        'oefenig 1.1


        If lbTel3.Text = "2" Then         'jij
            lb6y.Visible = False
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "3" Then         'jij
            lb6y.Visible = False
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "2" Then
            lb6y.Visible = False
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "4" Then
            lb6y.Visible = False
            ' Within lbTel4 the two accepted values lead to different indicators: "2" shows goed1,
            ' but "4" shows goed2.
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "2" Then         'wij
            lb6y.Visible = False
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "4" Then         'wij
            lb6y.Visible = False
            goed1.Visible = True
            goedx.Visible = True
        Else
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    Private Sub lb7y_Click(sender As Object, e As System.EventArgs) Handles lb7y.Click
        'oefenig 1.1
        If lbTel3.Text = "1" Then         'jij
            lb7y.Visible = False
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "4" Then         'jij
            lb7y.Visible = False
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "2" Then
            lb7y.Visible = False
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "3" Then
            lb7y.Visible = False
            ' Only this branch of lb7y shows goed1; every other accepted value shows goed2.
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "2" Then         'wij
            lb7y.Visible = False
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "4" Then         'wij
            lb7y.Visible = False
            goed2.Visible = True
            goedx.Visible = True
        Else
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    Private Sub lb8y_Click(sender As Object, e As System.EventArgs) Handles lb8y.Click
        'oefenig 1.1
        If lbTel3.Text = "1" Then         'jij
            lb8y.Visible = False
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "4" Then         'jij
            ' lbTel3 accepts "1" or "4" with goed1, while lbTel4 and lbTel5 both accept "1" or "3"
            ' with goed2.
            lb8y.Visible = False
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "1" Then
            lb8y.Visible = False
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "3" Then
            lb8y.Visible = False
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "1" Then         'wij
            lb8y.Visible = False
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "3" Then         'wij
            lb8y.Visible = False
            goed2.Visible = True
            goedx.Visible = True
        Else
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    Private Sub lb9y_Click(sender As Object, e As System.EventArgs) Handles lb9y.Click
        'oefenig 1.1
        If lbTel3.Text = "1" Then         'jij
            lb9y.Visible = False
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "3" Then         'jij
            ' Here lbTel3 accepts "1" and "3" rather than the "1" and "4" pair used by several
            ' other handlers.
            lb9y.Visible = False
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "2" Then
            lb9y.Visible = False
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "4" Then
            lb9y.Visible = False
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "2" Then         'wij
            lb9y.Visible = False
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "3" Then         'wij
            lb9y.Visible = False
            goed1.Visible = True
            goedx.Visible = True
        Else
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub
    Private Sub lb10y_Click(sender As Object, e As System.EventArgs) Handles lb10y.Click
        'oefenig 1.1
        If lbTel3.Text = "2" Then         'jij
            lb10y.Visible = False
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "3" Then         'jij
            lb10y.Visible = False
            ' Within lbTel3 the indicator depends on the value: "2" shows goed2, but "3" shows
            ' goed1. lbTel5 splits the same way between "2" and "4".
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "1" Then
            lb10y.Visible = False
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "3" Then
            lb10y.Visible = False
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "2" Then         'wij
            lb10y.Visible = False
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "4" Then         'wij
            lb10y.Visible = False
            goed1.Visible = True
            goedx.Visible = True
        Else
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub
    Private Sub lb11y_Click(sender As Object, e As System.EventArgs) Handles lb11y.Click
        'oefenig 1.1
        If lbTel3.Text = "2" Then         'jij
            lb11y.Visible = False
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "4" Then         'jij
            lb11y.Visible = False
            ' lbTel3 "2" shows goed1 but "4" shows goed2, and lbTel5 "1" and "4" split the same
            ' way.
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "2" Then
            lb11y.Visible = False
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "4" Then
            lb11y.Visible = False
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "1" Then         'wij
            lb11y.Visible = False
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "4" Then         'wij
            lb11y.Visible = False
            goed2.Visible = True
            goedx.Visible = True
        Else
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    Private Sub lb12y_Click(sender As Object, e As System.EventArgs) Handles lb12y.Click
        'oefenig 1.1
        If lbTel3.Text = "2" Then         'jij
            lb12y.Visible = False
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "4" Then         'jij
            lb12y.Visible = False
            ' Mirrors lb11y for lbTel3 and lbTel5, with each indicator swapped, and lbTel4 "2" or
            ' "4" shows goed1 instead of goed2.
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "2" Then
            lb12y.Visible = False
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "4" Then
            lb12y.Visible = False
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "1" Then         'wij
            lb12y.Visible = False
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "4" Then         'wij
            lb12y.Visible = False
            goed1.Visible = True
            goedx.Visible = True
        Else
            ' As in the other list handlers, a wrong click leaves lb12y visible and shows the fout
            ' indicators without changing any lbTel value.
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

End Class
