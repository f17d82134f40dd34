' Handles clicks on the word labels 5a to 10a of a step-by-step exercise, where two counter
' labels, lbTel1 and lbTel2, hold as text the number of the step that is due. Each handler takes a
' click only when a counter shows its own step, or that step plus 10 or 20. It then moves that
' counter on by one, gives the paired label lb5 to lb10 a LemonChiffon background, turns the
' clicked label red and shows goedx together with goed1 or goed2. lbTel1 is tested before lbTel2
' in every handler, so when both match only lbTel1 advances. Three more labels only enable
' Timer80.
Partial Public Class pv_tt_herhaling
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Accepts the click only at step 5, 15 or 25. For example, lbTel1 showing "15" becomes "16",
    ''' so the next click that can take effect is on lb6a. The text is compared as an exact string,
    ''' so a value such as " 5" or "05" matches no branch and the click does nothing.
    ''' </summary>
    Private Sub lb5a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb5a.Click
        ' The branches are tried from top to bottom and the first match wins, so lbTel2 is
        ' advanced only when lbTel1 is at none of 5, 15 or 25.
        If lbTel1.Text = "5" Then
            lbTel1.Text = "6"
            ' The highlight and the red text are set here and never reset in this file. A later
            ' matching click on the same label, such as at step 15 after step 5, sets them to the
            ' same values again.
            lb5.BackColor = Color.LemonChiffon
            lb5a.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "15" Then
            lbTel1.Text = "16"
            lb5.BackColor = Color.LemonChiffon
            lb5a.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "25" Then
            lbTel1.Text = "26"
            lb5.BackColor = Color.LemonChiffon
            lb5a.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "5" Then
            lbTel2.Text = "6"
            lb5.BackColor = Color.LemonChiffon
            lb5a.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "15" Then
            lbTel2.Text = "16"
            lb5.BackColor = Color.LemonChiffon
            lb5a.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "25" Then
            lbTel2.Text = "26"
            lb5.BackColor = Color.LemonChiffon
            lb5a.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True

        End If
    End Sub

    ''' <summary>
    ''' Accepts step 6, 16 or 26. Even steps show goed2 instead of goed1, so the two alternate as
    ''' the clicks move from 5a to 10a.
    ''' </summary>
    Private Sub lb6a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb6a.Click
        If lbTel1.Text = "6" Then
            lbTel1.Text = "7"
            lb6.BackColor = Color.LemonChiffon
            lb6a.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "16" Then
            lbTel1.Text = "17"
            lb6.BackColor = Color.LemonChiffon
            lb6a.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "26" Then
            lbTel1.Text = "27"
            lb6.BackColor = Color.LemonChiffon
            lb6a.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "6" Then
            lbTel2.Text = "7"
            lb6.BackColor = Color.LemonChiffon
            lb6a.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "16" Then
            lbTel2.Text = "17"
            lb6.BackColor = Color.LemonChiffon
            lb6a.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "26" Then
            lbTel2.Text = "27"
            lb6.BackColor = Color.LemonChiffon
            lb6a.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' Step 7, 17 or 27 moves the matching counter to 8, 18 or 28 and shows goed1.
    ''' </summary>
    Private Sub lb7a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb7a.Click
        If lbTel1.Text = "7" Then
            lbTel1.Text = "8"
            lb7.BackColor = Color.LemonChiffon
            lb7a.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "17" Then
            lbTel1.Text = "18"
            lb7.BackColor = Color.LemonChiffon
            lb7a.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "27" Then
            lbTel1.Text = "28"
            lb7.BackColor = Color.LemonChiffon
            lb7a.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "7" Then
            lbTel2.Text = "8"
            lb7.BackColor = Color.LemonChiffon
            lb7a.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "17" Then
            lbTel2.Text = "18"
            lb7.BackColor = Color.LemonChiffon
            lb7a.ForeColor = Color.Red
            ' Only this branch, with lbTel2 at 17, also hides fout0. The other branches of this
            ' handler leave fout0 as it is.
            fout0.Visible = False
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "27" Then
            lbTel2.Text = "28"
            lb7.BackColor = Color.LemonChiffon
            lb7a.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Step 8, 18 or 28 moves the counter to 9, 19 or 29 and shows goed2.
    ''' </summary>
    Private Sub lb8a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb8a.Click
        If lbTel1.Text = "8" Then
            lbTel1.Text = "9"
            lb8.BackColor = Color.LemonChiffon
            lb8a.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "18" Then
            lbTel1.Text = "19"
            lb8.BackColor = Color.LemonChiffon
            lb8a.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "28" Then
            lbTel1.Text = "29"
            lb8.BackColor = Color.LemonChiffon
            lb8a.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "8" Then
            lbTel2.Text = "9"
            lb8.BackColor = Color.LemonChiffon
            lb8a.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "18" Then
            lbTel2.Text = "19"
            lb8.BackColor = Color.LemonChiffon
            lb8a.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "28" Then
            lbTel2.Text = "29"
            lb8.BackColor = Color.LemonChiffon
            lb8a.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Accepts step 9, 19 or 29. Here the counter crosses a tens boundary: "9" becomes "10", which
    ''' is the value lb10a waits for.
    ''' </summary>
    Private Sub lb9a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb9a.Click
        If lbTel1.Text = "9" Then
            lbTel1.Text = "10"
            lb9.BackColor = Color.LemonChiffon
            lb9a.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "19" Then
            lbTel1.Text = "20"
            lb9.BackColor = Color.LemonChiffon
            lb9a.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "29" Then
            lbTel1.Text = "30"
            lb9.BackColor = Color.LemonChiffon
            lb9a.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "9" Then
            lbTel2.Text = "10"
            lb9.BackColor = Color.LemonChiffon
            lb9a.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "19" Then
            lbTel2.Text = "20"
            lb9.BackColor = Color.LemonChiffon
            lb9a.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "29" Then
            lbTel2.Text = "30"
            lb9.BackColor = Color.LemonChiffon
            lb9a.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' Step 10, 20 or 30 becomes 11, 21 or 31. None of the handlers in this file accepts those
    ''' values, so after this click none of them reacts to that counter.
    ''' </summary>
    Private Sub lb10a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb10a.Click
        If lbTel1.Text = "10" Then
            lbTel1.Text = "11"
            lb10.BackColor = Color.LemonChiffon
            lb10a.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "20" Then
            lbTel1.Text = "21"
            lb10.BackColor = Color.LemonChiffon
            lb10a.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "30" Then
            ' A counter at "30" becomes "31". Because lbTel1 is tested first, lbTel2 at 30
            ' advances only when lbTel1 is not at 10, 20 or 30.
            lbTel1.Text = "31"
            lb10.BackColor = Color.LemonChiffon
            lb10a.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "10" Then
            lbTel2.Text = "11"
            lb10.BackColor = Color.LemonChiffon
            lb10a.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "20" Then
            lbTel2.Text = "21"
            lb10.BackColor = Color.LemonChiffon
            lb10a.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "30" Then
            lbTel2.Text = "31"
            lb10.BackColor = Color.LemonChiffon
            lb10a.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        End If
    End Sub


    ''' <summary>
    ''' Unlike the word labels, this click has no step check. It enables Timer80 whatever the
    ''' counters show, and clicking again while the timer is enabled leaves it enabled.
    ''' </summary>
    Private Sub stam1a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles stam1a.Click
        Timer80.Enabled = True
    End Sub

    ''' <summary>
    ''' This has the same effect as stam1a: it only enables Timer80.
    ''' </summary>
    Private Sub uitgang1a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uitgang1a.Click
        Timer80.Enabled = True
    End Sub

    ''' <summary>
    ''' This is the same as stam1a and uitgang1a. None of these three handlers changes a counter or
    ''' a mark.
    ''' </summary>
    Private Sub pv1a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pv1a.Click
        Timer80.Enabled = True
    End Sub

End Class
