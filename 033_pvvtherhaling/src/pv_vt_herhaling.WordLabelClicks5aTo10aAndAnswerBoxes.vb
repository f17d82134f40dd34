' Click handlers for the answer labels lb5a to lb10a move a text counter on by one step, and three
' buttons start Timer80. The two counters, lbTel1 and lbTel2, share the same handlers. Each
' handler tests lbTel1 at its three accepted values first and reads lbTel2 only after that, so one
' click advances at most one counter. The labels have to be clicked in order, lb5a before lb6a and
' so on, because each handler accepts only the values the previous one wrote. A correct click
' turns the matching lbN label yellow and the clicked label red, and shows a tick together with
' goedx.
Partial Public Class pv_vt_herhaling
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The counter lives in label text and is compared as a string, so only the exact text "5",
    ''' "15" or "25" matches; "05" or " 5" would be ignored. Each handler accepts a click only at
    ''' its own step in one of the three rounds, for example 15 becomes 16, which then lets lb6a
    ''' accept the next click. A click at any other counter value changes nothing.
    ''' </summary>
    Private Sub lb5a_Click(sender As System.Object, e As System.EventArgs) Handles lb5a.Click
        ' lbTel1 is tested first, so when both counters hold "5" one click moves only lbTel1 to
        ' "6". A second click on lb5a then finds lbTel1 at "6", which this handler does not
        ' accept, and moves lbTel2 to "6".
        If lbTel1.Text = "5" Then
            lbTel1.Text = "6"
            ' Nothing in these handlers sets lb5 or lb5a back to another colour. If a later round
            ' reaches this step, both labels already show yellow and red from the round before.
            lb5.BackColor = Color.LemonChiffon
            lb5a.ForeColor = Color.Red
            ' These handlers only ever make goed1 and goedx visible and never hide them, so once
            ' shown they stay on for every later click handled here.
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "15" Then
            ' The six branches differ only in the counter values they test and write. The colour
            ' and tick lines are the same in all of them, so the screen does not show whether this
            ' step was taken in the first round or the third.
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
            ' This branch is reached only when lbTel1 holds none of "5", "15" or "25". For
            ' example, with lbTel1 at "6" after an earlier click and lbTel2 at "5", it moves
            ' lbTel2 to "6".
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
    ''' Same pattern, one step later: it accepts 6, 16 or 26 and writes 7, 17 or 27. Even-numbered
    ''' sentences show goed2 and odd-numbered ones show goed1.
    ''' </summary>
    Private Sub lb6a_Click(sender As System.Object, e As System.EventArgs) Handles lb6a.Click
        ' lb6a needs lb5a to have written "6", "16" or "26" first. Clicking lb6a while the counter
        ' still holds "5" matches nothing, so a step cannot be skipped.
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
            ' A second lb6a click reaches this branch after the first click moved lbTel1 from "6"
            ' to "7", because "7" is not among the lbTel1 values tested above.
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
    ''' Step 7 of each round: accepts 7, 17 or 27, writes 8, 18 or 28, turns lb7 yellow and lb7a
    ''' red, and shows goed1.
    ''' </summary>
    Private Sub lb7a_Click(sender As System.Object, e As System.EventArgs) Handles lb7a.Click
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
            ' Unlike every other branch, this one also hides fout0, at lbTel2 value 17 only.
            lbTel2.Text = "18"
            lb7.BackColor = Color.LemonChiffon
            lb7a.ForeColor = Color.Red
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
    ''' Step 8: accepts 8, 18 or 28, writes 9, 19 or 29, turns lb8 yellow and lb8a red, and shows
    ''' goed2.
    ''' </summary>
    Private Sub lb8a_Click(sender As System.Object, e As System.EventArgs) Handles lb8a.Click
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
    ''' Step 9: accepts 9, 19 or 29, turns lb9 yellow and lb9a red, and shows goed1.
    ''' </summary>
    Private Sub lb9a_Click(sender As System.Object, e As System.EventArgs) Handles lb9a.Click
        If lbTel1.Text = "9" Then
            ' From "9" the counter text becomes "10", now two characters, which is the exact form
            ' lb10a compares with. A text such as "010" would never reach the last step.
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
    ''' The last step of each round: 10, 20 and 30 become 11, 21 and 31. None of the handlers here
    ''' accepts 11, 21 or 31, so the counter stops advancing in this code until its text is set to a
    ''' step that one of them accepts.
    ''' </summary>
    Private Sub lb10a_Click(sender As System.Object, e As System.EventArgs) Handles lb10a.Click
        ' Only the texts that lb9a writes, "10", "20" and "30", reach the last step of a round.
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
            ' lbTel2 leaves its third round at "31", the same final value that lbTel1 reaches.
            lbTel2.Text = "31"
            lb10.BackColor = Color.LemonChiffon
            lb10a.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        End If
    End Sub

    'starten timer
    Private Sub stam1a_Click_1(sender As Object, e As EventArgs) Handles stam1a.Click
        ' Setting Enabled to True while Timer80 is already running has no effect, so repeated
        ' clicks do not restart its interval.
        Timer80.Enabled = True
    End Sub

    ''' <summary>
    ''' Starts the same Timer80 as stam1a, so whichever of these buttons is clicked first starts it.
    ''' </summary>
    Private Sub uitgang1a_Click_1(sender As Object, e As EventArgs) Handles uitgang1a.Click
        Timer80.Enabled = True
    End Sub

    ''' <summary>
    ''' Also starts Timer80. All three buttons share one timer and one Tick.
    ''' </summary>
    Private Sub pv1a_Click(sender As Object, e As EventArgs) Handles pv1a.Click
        Timer80.Enabled = True
    End Sub

End Class
