' Holds three groups of handlers that share the form's labels and pictures. T4_TextChanged_1 is
' the last answer check on lbTel3, lbTel4 and lbTel5: it takes the values the T3 handler leaves
' behind and moves each to a round value (10, 20 and so on up to 100) that none of the three
' answer handlers tests. The click handlers on factors, signs, the group and the answer boxes only
' switch Timer80 on. The tiles lb1b to lb13b run a two-step marking game on lbTel1 and lbTel2: a
' first-step tile appends "-" to a matching number, and a second-step tile replaces a marked
' number with a plain one that a first-step tile can mark again.
Partial Public Class maaltafels_7_8
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Wrong-answer picture for the first-step tiles lb1b to lb10b. The second-step tiles hide it
    ''' when they show fout1c.
    ''' </summary>
    Friend WithEvents fout1b As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Wrong-answer picture for the second-step tiles lb11b to lb13b. The first-step tiles hide it
    ''' when they show fout1b.
    ''' </summary>
    Friend WithEvents fout1c As System.Windows.Forms.PictureBox

    ''' <summary>
    ''' Checks the typed answer against whichever of lbTel3, lbTel4 and lbTel5 holds an awaited step
    ''' value, tested in that order. A label that holds none of its listed values lets checking fall
    ''' through to the next label, so only the first label with a listed value is checked.
    ''' </summary>
    Private Sub T4_TextChanged_1(sender As System.Object, e As System.EventArgs) Handles T4.TextChanged

        ' A right answer moves the label off its awaited value (7 becomes 10), so no branch for it
        ' matches again and further typing is ignored until that label holds an awaited value
        ' again. For example, 21 is 7 × 3.
        If lbTel3.Text = "7" And T4.Text = "21" Then
            ' Each lbTel3 step here jumps to the next multiple of ten: 17 to 20, 27 to 30, 37 to
            ' 40, 49 to 50, 59 to 60 and 69 to 70, while 79 skips straight to 100.
            lbTel3.Text = "10"
            T4.BackColor = Color.LemonChiffon
            ' This handler shows goed1a for a right answer, where the T1 and T3 handlers show
            ' goed2a. The wrong pictures fout1 and foutx are the same for all three boxes.
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "7" And T4.Text <> "2" And T4.Text <> "1" And T4.Text <> "" Then
            ' With lbTel3 at 7, "2" or "1" alone waits for a second character. "12" is two
            ' characters that are not "21", so it is cleared as wrong, and the counter stays at 7
            ' for the next try.
            T4.BackColor = Color.LightSkyBlue
            ' Clearing the box raises TextChanged again with empty text. The <> "" test in every
            ' wrong branch makes that second pass match nothing, so it does not mark a second
            ' wrong answer.
            T4.Text = ""
            ' This handler only ever shows the right and wrong pictures and never hides them.
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "17" And T4.Text = "42" Then
            ' The answer for 17 is "42", the same text the T3 handler accepted at 16 before moving
            ' the counter to 17.
            lbTel3.Text = "20"
            T4.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "17" And T4.Text <> "4" And T4.Text <> "2" And T4.Text <> "" Then
            T4.BackColor = Color.LightSkyBlue
            T4.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "27" And T4.Text = "24" Then
            lbTel3.Text = "30"
            T4.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "27" And T4.Text <> "2" And T4.Text <> "4" And T4.Text <> "" Then
            T4.BackColor = Color.LightSkyBlue
            T4.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "37" And T4.Text = "48" Then
            lbTel3.Text = "40"
            T4.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "37" And T4.Text <> "4" And T4.Text <> "8" And T4.Text <> "" Then
            T4.BackColor = Color.LightSkyBlue
            T4.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "49" And T4.Text = "21" Then
            ' 49 takes "21" again, as 7 does; the lbTel3 answers for 49 to 79 repeat those for 7
            ' to 37 in the same order.
            lbTel3.Text = "50"
            T4.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "49" And T4.Text <> "2" And T4.Text <> "1" And T4.Text <> "" Then
            T4.BackColor = Color.LightSkyBlue
            T4.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "59" And T4.Text = "42" Then
            lbTel3.Text = "60"
            T4.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "59" And T4.Text <> "4" And T4.Text <> "2" And T4.Text <> "" Then
            T4.BackColor = Color.LightSkyBlue
            T4.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "69" And T4.Text = "24" Then
            lbTel3.Text = "70"
            T4.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "69" And T4.Text <> "2" And T4.Text <> "4" And T4.Text <> "" Then
            T4.BackColor = Color.LightSkyBlue
            T4.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "79" And T4.Text = "48" Then
            ' The last lbTel3 step goes to "100", which no branch in this handler tests, so from
            ' here on T4 is no longer checked against lbTel3.
            lbTel3.Text = "100"
            T4.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "79" And T4.Text <> "4" And T4.Text <> "8" And T4.Text <> "" Then
            T4.BackColor = Color.LightSkyBlue
            T4.Text = ""
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "7" And T4.Text = "28" Then
            ' lbTel4 is checked only when lbTel3 holds none of its awaited values. It follows the
            ' same jumps to multiples of ten and ends at 100 after 79.
            lbTel4.Text = "10"
            T4.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "7" And T4.Text <> "2" And T4.Text <> "8" And T4.Text <> "" Then
            ' Example with lbTel4 at 7: "8" alone waits, because it is one character of "28", but
            ' "82" is cleared as wrong.
            T4.BackColor = Color.LightSkyBlue
            T4.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "17" And T4.Text = "63" Then
            lbTel4.Text = "20"
            T4.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "17" And T4.Text <> "6" And T4.Text <> "3" And T4.Text <> "" Then
            T4.BackColor = Color.LightSkyBlue
            T4.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "27" And T4.Text = "32" Then
            lbTel4.Text = "30"
            T4.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "27" And T4.Text <> "3" And T4.Text <> "2" And T4.Text <> "" Then
            T4.BackColor = Color.LightSkyBlue
            T4.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "37" And T4.Text = "72" Then
            lbTel4.Text = "40"
            T4.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "37" And T4.Text <> "7" And T4.Text <> "2" And T4.Text <> "" Then
            T4.BackColor = Color.LightSkyBlue
            T4.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "49" And T4.Text = "28" Then
            lbTel4.Text = "50"
            T4.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "49" And T4.Text <> "2" And T4.Text <> "8" And T4.Text <> "" Then
            T4.BackColor = Color.LightSkyBlue
            T4.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "59" And T4.Text = "63" Then
            lbTel4.Text = "60"
            T4.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "59" And T4.Text <> "6" And T4.Text <> "3" And T4.Text <> "" Then
            T4.BackColor = Color.LightSkyBlue
            T4.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "69" And T4.Text = "32" Then
            lbTel4.Text = "70"
            T4.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "69" And T4.Text <> "3" And T4.Text <> "2" And T4.Text <> "" Then
            T4.BackColor = Color.LightSkyBlue
            T4.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "79" And T4.Text = "72" Then
            lbTel4.Text = "100"
            T4.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "79" And T4.Text <> "7" And T4.Text <> "2" And T4.Text <> "" Then
            T4.BackColor = Color.LightSkyBlue
            T4.Text = ""
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel5.Text = "7" And T4.Text = "49" Then
            ' lbTel5 has five awaited values here, 7, 17, 27, 37 and 49, which are the five values
            ' the T3 handler leaves in lbTel5.
            lbTel5.Text = "10"
            T4.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "7" And T4.Text <> "4" And T4.Text <> "9" And T4.Text <> "" Then
            T4.BackColor = Color.LightSkyBlue
            T4.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "17" And T4.Text = "56" Then
            lbTel5.Text = "20"
            T4.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "17" And T4.Text <> "5" And T4.Text <> "6" And T4.Text <> "" Then
            T4.BackColor = Color.LightSkyBlue
            T4.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "27" And T4.Text = "64" Then
            lbTel5.Text = "30"
            T4.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "27" And T4.Text <> "6" And T4.Text <> "4" And T4.Text <> "" Then
            T4.BackColor = Color.LightSkyBlue
            T4.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "37" And T4.Text = "56" Then
            lbTel5.Text = "40"
            T4.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "37" And T4.Text <> "5" And T4.Text <> "6" And T4.Text <> "" Then
            T4.BackColor = Color.LightSkyBlue
            T4.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "49" And T4.Text = "56" Then
            ' 49 becomes 100 directly, so lbTel5 takes five right answers in this box where lbTel3
            ' and lbTel4 take eight each.
            lbTel5.Text = "100"
            T4.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "49" And T4.Text <> "5" And T4.Text <> "6" And T4.Text <> "" Then
            T4.BackColor = Color.LightSkyBlue
            T4.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' Every factor, sign, group and box click only starts Timer80. On a Windows Forms timer that
    ''' is already running, setting Enabled to True again does not restart its interval, so repeated
    ''' clicks do not delay the tick.
    ''' </summary>
    Private Sub fac1_Click(sender As System.Object, e As System.EventArgs) Handles fac1.Click
        Timer80.Enabled = True
    End Sub
    Private Sub keer1_Click(sender As System.Object, e As System.EventArgs) Handles keer1.Click
        Timer80.Enabled = True
    End Sub
    Private Sub fac2_Click(sender As System.Object, e As System.EventArgs) Handles fac2.Click
        Timer80.Enabled = True
    End Sub
    Private Sub keer3_Click(sender As System.Object, e As System.EventArgs) Handles keer3.Click
        Timer80.Enabled = True
    End Sub
    Private Sub fac6_Click(sender As System.Object, e As System.EventArgs) Handles fac6.Click
        Timer80.Enabled = True
    End Sub
    Private Sub fac7_Click(sender As System.Object, e As System.EventArgs) Handles fac7.Click
        Timer80.Enabled = True
    End Sub
    Private Sub keer4_Click(sender As System.Object, e As System.EventArgs) Handles keer4.Click
        Timer80.Enabled = True
    End Sub
    Private Sub fac8_Click(sender As System.Object, e As System.EventArgs) Handles fac8.Click
        Timer80.Enabled = True
    End Sub
    Private Sub keer2_Click(sender As System.Object, e As System.EventArgs) Handles keer2.Click
        Timer80.Enabled = True
    End Sub
    Private Sub fac3_Click(sender As System.Object, e As System.EventArgs) Handles fac3.Click
        Timer80.Enabled = True
    End Sub
    Private Sub fac4_Click(sender As System.Object, e As System.EventArgs) Handles fac4.Click
        Timer80.Enabled = True
    End Sub
    Private Sub fac5_Click(sender As System.Object, e As System.EventArgs) Handles fac5.Click
        Timer80.Enabled = True
    End Sub


    ''' <summary>
    ''' Clicking an answer box only starts the timer. The answer is checked by the box's TextChanged
    ''' handler, not by the click.
    ''' </summary>
    Private Sub T1_Click(sender As System.Object, e As System.EventArgs) Handles T1.Click
        Timer80.Enabled = True
    End Sub
    Private Sub T2_Click(sender As System.Object, e As System.EventArgs) Handles T2.Click
        Timer80.Enabled = True
    End Sub
    Private Sub teken_Click(sender As System.Object, e As System.EventArgs) Handles teken.Click
        Timer80.Enabled = True
    End Sub

    Private Sub groep_Click(sender As System.Object, e As System.EventArgs) Handles groep.Click
        Timer80.Enabled = True
    End Sub

    Private Sub T3_Click(sender As System.Object, e As System.EventArgs) Handles T3.Click
        Timer80.Enabled = True
    End Sub
    Private Sub T4_Click(sender As System.Object, e As System.EventArgs) Handles T4.Click
        Timer80.Enabled = True
    End Sub

    ''' <summary>
    ''' First step of the splitting exercise. Each tile stands for one fixed number (this one 4).
    ''' Clicking it marks the first of lbTel1 and lbTel2 that shows exactly that number by appending
    ''' "-".
    ''' </summary>
    Private Sub lb1b_Click(sender As System.Object, e As System.EventArgs) Handles lb1b.Click

        ' lbTel1 is tested first, so if both labels show the same number one click marks only
        ' lbTel1. A second click then marks lbTel2, because lbTel1 no longer equals the plain
        ' number.
        If lbTel1.Text = "4" Then
            ' Worked example with lbTel1 "4" and lbTel2 "9": one click gives "4-" in lbTel1. A
            ' second click finds neither label equal to "4", so it shows fout1b and foutx instead.
            lbTel1.Text = "4-"
            ' goed1b is the right-answer picture for the first step; the second-step tiles show
            ' goed2b instead.
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "4" Then
            lbTel2.Text = "4-"
            goed1b.Visible = True
            goedx.Visible = True
        Else
            fout1b.Visible = True
            ' Hiding fout1c keeps only the first-step wrong picture showing, so the two steps'
            ' wrong pictures never appear together from these clicks.
            fout1c.Visible = False
            foutx.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Same first-step rule for the number 8. None of lb11b, lb12b and lb13b accepts "8-", so a
    ''' label marked here stays marked as far as these tiles go.
    ''' </summary>
    Private Sub lb2b_Click(sender As System.Object, e As System.EventArgs) Handles lb2b.Click

        If lbTel1.Text = "8" Then
            lbTel1.Text = "8-"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "8" Then
            lbTel2.Text = "8-"
            goed1b.Visible = True
            goedx.Visible = True
        Else
            fout1b.Visible = True
            fout1c.Visible = False
            foutx.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Matches only the exact text "1", so a label showing "10" is left to lb6b, and a label
    ''' already showing "1-" is not matched again.
    ''' </summary>
    Private Sub lb3b_Click(sender As System.Object, e As System.EventArgs) Handles lb3b.Click

        If lbTel1.Text = "1" Then
            lbTel1.Text = "1-"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "1" Then
            lbTel2.Text = "1-"
            goed1b.Visible = True
            goedx.Visible = True
        Else
            fout1b.Visible = True
            fout1c.Visible = False
            foutx.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Same first-step rule for 5; no second-step tile here accepts "5-".
    ''' </summary>
    Private Sub lb4b_Click(sender As System.Object, e As System.EventArgs) Handles lb4b.Click

        If lbTel1.Text = "5" Then
            lbTel1.Text = "5-"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "5" Then
            lbTel2.Text = "5-"
            goed1b.Visible = True
            goedx.Visible = True
        Else
            fout1b.Visible = True
            fout1c.Visible = False
            foutx.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Same first-step rule for 2; no second-step tile here accepts "2-".
    ''' </summary>
    Private Sub lb5b_Click(sender As System.Object, e As System.EventArgs) Handles lb5b.Click

        If lbTel1.Text = "2" Then
            lbTel1.Text = "2-"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "2" Then
            lbTel2.Text = "2-"
            goed1b.Visible = True
            goedx.Visible = True
        Else
            fout1b.Visible = True
            fout1c.Visible = False
            foutx.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Matches "10", whether the label showed it from the start or lb11b left it there. None of the
    ''' second-step tiles accepts the resulting "10-".
    ''' </summary>
    Private Sub lb6b_Click(sender As System.Object, e As System.EventArgs) Handles lb6b.Click

        If lbTel1.Text = "10" Then
            lbTel1.Text = "10-"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "10" Then
            lbTel2.Text = "10-"
            goed1b.Visible = True
            goedx.Visible = True
        Else
            fout1b.Visible = True
            fout1c.Visible = False
            foutx.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Same first-step rule for 7. "7-" is accepted by no second-step tile, so it ends the chain
    ''' that starts with lb9b marking "6".
    ''' </summary>
    Private Sub lb7b_Click(sender As System.Object, e As System.EventArgs) Handles lb7b.Click

        If lbTel1.Text = "7" Then
            lbTel1.Text = "7-"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "7" Then
            lbTel2.Text = "7-"
            goed1b.Visible = True
            goedx.Visible = True
        Else
            fout1b.Visible = True
            fout1c.Visible = False
            foutx.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' The "3-" this tile leaves is the only text lb13b accepts.
    ''' </summary>
    Private Sub lb8b_Click(sender As System.Object, e As System.EventArgs) Handles lb8b.Click

        If lbTel1.Text = "3" Then
            lbTel1.Text = "3-"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "3" Then
            lbTel2.Text = "3-"
            goed1b.Visible = True
            goedx.Visible = True
        Else
            fout1b.Visible = True
            fout1c.Visible = False
            foutx.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' The "6-" this tile leaves is the only text lb12b accepts.
    ''' </summary>
    Private Sub lb9b_Click(sender As System.Object, e As System.EventArgs) Handles lb9b.Click

        If lbTel1.Text = "6" Then
            lbTel1.Text = "6-"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "6" Then
            lbTel2.Text = "6-"
            goed1b.Visible = True
            goedx.Visible = True
        Else
            fout1b.Visible = True
            fout1c.Visible = False
            foutx.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' The "9-" this tile leaves is the only text lb11b accepts, so for this number both steps run:
    ''' 9 becomes "9-" here, lb11b turns it into "10", and lb6b marks that.
    ''' </summary>
    Private Sub lb10b_Click(sender As System.Object, e As System.EventArgs) Handles lb10b.Click

        If lbTel1.Text = "9" Then
            lbTel1.Text = "9-"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "9" Then
            lbTel2.Text = "9-"
            goed1b.Visible = True
            goedx.Visible = True
        Else
            fout1b.Visible = True
            fout1c.Visible = False
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Second step of the splitting exercise. This tile only accepts a label that was marked in the
    ''' first step, "9-", and replaces it with the next number, "10". Unmarked labels never match
    ''' here.
    ''' </summary>
    Private Sub lb11b_Click(sender As System.Object, e As System.EventArgs) Handles lb11b.Click

        ' lbTel1 is tested before lbTel2, as in the first-step tiles, so when both labels hold
        ' "9-" one click converts only lbTel1.
        If lbTel1.Text = "9-" Then
            ' The new value can be picked up again by a first-step tile. "10" is exactly what lb6b
            ' matches, so lb6b can then mark it "10-".
            lbTel1.Text = "10"
            ' goed2b is the right-answer picture for the second step.
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "9-" Then
            lbTel2.Text = "10"
            goed2b.Visible = True
            goedx.Visible = True
        Else
            ' The second-step wrong picture replaces the first-step one. fout1b is hidden so only
            ' one wrong picture of the pair shows.
            fout1c.Visible = True
            fout1b.Visible = False
            foutx.Visible = True
        End If
    End Sub
    Private Sub lb12b_Click(sender As System.Object, e As System.EventArgs) Handles lb12b.Click

        ' "6-" becomes "7", which lb7b can then mark as "7-".
        If lbTel1.Text = "6-" Then
            ' If neither label holds "6-", including a label that still shows a plain "6", the
            ' click counts as wrong. The first step with lb9b must come before this one.
            lbTel1.Text = "7"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "6-" Then
            lbTel2.Text = "7"
            goed2b.Visible = True
            goedx.Visible = True
        Else
            fout1c.Visible = True
            fout1b.Visible = False
            foutx.Visible = True
        End If
    End Sub
    Private Sub lb13b_Click(sender As System.Object, e As System.EventArgs) Handles lb13b.Click

        ' "3-" becomes "4", which lb1b can then mark as "4-".
        If lbTel1.Text = "3-" Then
            ' A plain "3" that was never marked with lb8b does not match, so this click would
            ' count as wrong until lb8b has turned it into "3-".
            lbTel1.Text = "4"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "3-" Then
            lbTel2.Text = "4"
            goed2b.Visible = True
            goedx.Visible = True
        Else
            fout1c.Visible = True
            fout1b.Visible = False
            foutx.Visible = True
        End If
    End Sub

End Class
