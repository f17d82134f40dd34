' Handles clicks on the hundred-field number labels 25 to 29 and decides, from the current task
' and score, whether a click is correct, wrong, a repeat, a skipped number or part of the closing
' round. The task is read from the texts of lbTel1 to lbTel4 and the score from Totaal; these
' handlers only read those values and never change them. A marker picture per number (pic25 to
' pic29) is made visible on a scoring click, and the repeat branches test it. In the closing round
' a label's text is cleared, so later clicks on it fall into the first branch. All feedback is
' given by switching the visibility and text of shared controls such as goed1, goed2, fout1,
' lbRaad2, lbRaad4 and lbInfo1.
Partial Public Class honderdveld_deeltallen
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Branch order matters here. The duplicate and skip checks must stay above the correct-click
    ''' branches, because ElseIf stops at the first match.
    ''' </summary>
    Private Sub lb25_Click_1(sender As System.Object, e As System.EventArgs) Handles lb25.Click
        ' A label whose text was cleared by an end-of-task branch lands here first. It only shows
        ' lbRaad2 and pic0, so it can never count again.
        If lb25.Text = "" Then
            lbRaad2.Visible = True
            pic0.Visible = True
        ElseIf (lbTel1.Text = "4" And pic25.Visible = True) Or (lbTel3.Text = "1" And pic25.Visible = True) Or (lbTel3.Text = "2" And pic25.Visible = True) Or (lbTel3.Text = "4" And pic25.Visible = True) Then
            lbKlik.Visible = True
            goed1.Visible = False
            goed2.Visible = False
            pic0.Visible = False
            fout1.Visible = False
            lbRaad0.Visible = False
            lbRaad1.Visible = False
            lbRaad3.Visible = False
            lbRaad4.Visible = False
            btHulp.Visible = False
            lbRaad6.Visible = True
            lbRaad2.Visible = True
            lbRaad2.Text = "Op dat getal klikte je al."

        ElseIf (Totaal = "40" And Not lb20.Text = "" And lbTel1.Text = "4") Or (Totaal = "30" And Not lb20.Text = "" And lbTel3.Text = "3") Then
            ' Reached when the score is already at the task's target (40 for lbTel1 "4", 30 for
            ' lbTel3 "3") while lb20 still shows its text. In that closing round 25 may only be
            ' cleared after 20, so the click is refused and every hint label is hidden.
            lbInfo2.Visible = True
            lbInfo2.Text = "Geen getallen overslaan !"
            pic0.Visible = False
            lbKlik.Visible = False
            lbRaad0.Visible = False
            lbRaad1.Visible = False
            lbRaad2.Visible = False
            lbRaad3.Visible = False
            lbRaad4.Visible = False
            lbRaad5.Visible = False
            lbRaad6.Visible = False
        ElseIf Totaal = "40" And lbTel1.Text = "4" Then
            ' Closing round for lbTel1 "4". With Totaal at "40" and lb20 already empty, 25's text
            ' is cleared and turned red, so any later click on it lands in the first branch.
            lb25.Text = ""
            lb25.ForeColor = Color.Red
            lbKlik.Visible = False
            pic0.Visible = False
            lbInfo1.Visible = True
            lbInfo2.Visible = False
            lbRaad6.Visible = False
            lbRaad2.Visible = False
        ElseIf lbTel1.Text = "4" And pic25.Visible = False Then
            ' Scoring click for 25 in the lbTel1 "4" task (25 : 5 = 5, no remainder). No Totaal
            ' test is needed here because the branch above already takes Totaal "40".
            lb25.ForeColor = Color.Blue
            pic25.Visible = True
            lbKlik.Visible = True
            fout1.Visible = False
            goed1.Visible = True
            goed2.Visible = False
            pic0.Visible = False
            lbRaad2.Text = "25 : 5    =    5"
            goedx.Visible = True
        ElseIf lbTel3.Text = "1" And Not Totaal = "10" And pic25.Visible = False Then
            ' The Not Totaal = "10" test stops scoring once this task reaches 10. Such a click
            ' matches none of the later branches and ends in Else as a wrong click.
            lb25.ForeColor = Color.Blue
            pic25.Visible = True
            lbKlik.Visible = True
            fout1.Visible = False
            goed1.Visible = True
            goed2.Visible = False
            pic0.Visible = False
            ' Worked example: 25 = 3 × 8 + 1, which gives remainder 1.
            lbRaad2.Text = "25 : 3    =    8 en rest 1"
            goedx.Visible = True
        ElseIf lbTel3.Text = "2" And Not Totaal = "20" And pic25.Visible = False Then
            ' Worked example: 4 × 6 = 24 and 25 − 24 = 1, so 25 scores in the lbTel3 "2" task.
            ' From Totaal "20" on, this branch no longer matches.
            lb25.ForeColor = Color.Blue
            pic25.Visible = True
            lbKlik.Visible = True
            fout1.Visible = False
            goed1.Visible = True
            goed2.Visible = False
            pic0.Visible = False
            lbRaad2.Text = "25 : 4    =    6 en rest 1"
            goedx.Visible = True
        ElseIf Totaal = "30" And lbTel3.Text = "3" Then
            ' Closing round for lbTel3 "3". No lb20 test is repeated here because the skip branch
            ' above already takes the case where lb20 still has text. The text is cleared, but the
            ' colour is left unchanged.
            lb25.Text = ""
            lbKlik.Visible = False
            pic0.Visible = False
            lbInfo1.Visible = True
            lbInfo2.Visible = False
            lbRaad5.Visible = False
            lbRaad6.Visible = False
            lbRaad2.Visible = False
            lbRaad0.Visible = False
            fout1.Visible = False
            btHulp.Visible = False
        ElseIf lbTel3.Text = "4" And Not Totaal = "40" And pic25.Visible = False Then
            ' Worked example: 6 × 4 = 24 leaves remainder 1 for the lbTel3 "4" task. The Totaal
            ' "40" exclusion keeps a click at the target score from counting again.
            lb25.ForeColor = Color.Blue
            pic25.Visible = True
            lbKlik.Visible = True
            fout1.Visible = False
            goed1.Visible = True
            goed2.Visible = False
            pic0.Visible = False
            lbRaad2.Text = "25 : 6    =    4 en rest 1"
            goedx.Visible = True
        Else
            ' Any other click, including 25 in a task where it does not belong, shows fout1 and
            ' foutx. Hint labels set by earlier clicks are left as they were.
            fout1.Visible = True
            foutx.Visible = True

        End If
    End Sub
    ''' <summary>
    ''' Number 26 scores only in the lbTel3 "3" task (5 × 5 + 1). Unlike 25 and 27, it has no skip
    ''' check or closing-round branch, so in every other task a click ends in the Else branch.
    ''' </summary>
    Private Sub lb26_Click_1(sender As System.Object, e As System.EventArgs) Handles lb26.Click
        If lb26.Text = "" Then
            lbRaad2.Visible = True
            pic0.Visible = True
        ElseIf lbTel3.Text = "3" And pic26.Visible = True Then
            ' This repeat branch also hides lbInfo1 and lbInfo2, which the lb25 repeat branch
            ' leaves alone.
            lbKlik.Visible = True
            goed1.Visible = False
            goed2.Visible = False
            pic0.Visible = False
            fout1.Visible = False
            lbInfo1.Visible = False
            lbInfo2.Visible = False

            lbRaad0.Visible = False
            lbRaad1.Visible = False
            lbRaad3.Visible = False
            lbRaad4.Visible = False
            btHulp.Visible = False
            lbRaad6.Visible = True
            lbRaad2.Visible = True
            lbRaad2.Text = "Op dat getal klikte je al."
        ElseIf lbTel3.Text = "3" And Not Totaal = "30" And pic26.Visible = False Then
            ' At Totaal "30" this branch does not match, so a further click on 26 is shown as
            ' wrong instead of counted.
            lb26.ForeColor = Color.Blue
            pic26.Visible = True
            lbKlik.Visible = True
            fout1.Visible = False
            goed2.Visible = True
            goed1.Visible = False
            pic0.Visible = False
            ' This message goes into lbRaad4 and shows goed2. lb25 uses lbRaad2 and goed1 for the
            ' same kind of task.
            lbRaad4.Text = "26 : 5    =    5 en rest 1"
            goedx.Visible = True
        Else
            fout1.Visible = True
            foutx.Visible = True

        End If
    End Sub
    ''' <summary>
    ''' 27 scores in three tasks (lbTel1 "2", lbTel2 "4", lbTel4 "2"). It also has closing-round
    ''' branches for lbTel3 "1" and lbTel4 "3", where it is only cleared and never scored.
    ''' </summary>
    Private Sub lb27_Click_1(sender As System.Object, e As System.EventArgs) Handles lb27.Click
        If lb27.Text = "" Then
            lbRaad2.Visible = True
            pic0.Visible = True
        ElseIf lbTel1.Text = "2" And pic27.Visible = True Or lbTel2.Text = "4" And pic27.Visible = True Or lbTel4.Text = "2" And pic27.Visible = True Then
            ' In VB, And binds tighter than Or, so the condition above reads as three separate
            ' pairs of task and marker test.
            lbKlik.Visible = True
            goed1.Visible = False
            goed2.Visible = False
            pic0.Visible = False
            fout1.Visible = False
            lbRaad0.Visible = False
            lbRaad1.Visible = False
            lbRaad3.Visible = False
            lbRaad4.Visible = False
            btHulp.Visible = False
            lbRaad6.Visible = True
            lbRaad2.Visible = True
            lbRaad2.Text = "Op dat getal klikte je al."

        ElseIf Totaal = "20" And Not lb24.Text = "" And lbTel1.Text = "2" Or Totaal = "40" And Not lb18.Text = "" And lbTel2.Text = "4" Or Totaal = "10" And Not lb24.Text = "" And lbTel3.Text = "1" Or Totaal = "30" And Not lb18.Text = "" And lbTel4.Text = "3" Then
            ' Each alternative pairs a task and its target score with the label that must already
            ' be cleared: lb24 for the targets 20 and 10, lb18 for 40 and 30. While that label
            ' still has text, clicking 27 is refused as skipping.
            lbInfo2.Visible = True
            lbInfo2.Text = "Geen getallen overslaan !"
            pic0.Visible = False
            lbKlik.Visible = False
            pic0.Visible = False
            lbRaad0.Visible = False
            lbRaad1.Visible = False
            lbRaad2.Visible = False
            lbRaad3.Visible = False
            lbRaad4.Visible = False
            lbRaad5.Visible = False
            lbRaad6.Visible = False
        ElseIf Totaal = "20" And lbTel1.Text = "2" Then
            ' Closing round for lbTel1 "2" at Totaal "20". It sits before the lbTel1 "2" scoring
            ' branch, so a click at the target clears 27 instead of scoring it.
            lb27.Text = ""
            lb27.ForeColor = Color.Red
            lbKlik.Visible = False
            pic0.Visible = False
            lbInfo1.Visible = True
            lbInfo2.Visible = False
            lbRaad6.Visible = False
            lbRaad2.Visible = False
        ElseIf lbTel1.Text = "2" And pic27.Visible = False Then
            ' Scoring click for the lbTel1 "2" task, reached only while the score is below the
            ' target of 20.
            lb27.ForeColor = Color.Blue
            pic27.Visible = True
            lbKlik.Visible = True
            fout1.Visible = False
            goed1.Visible = True
            goed2.Visible = False
            pic0.Visible = False
            ' Worked example: 27 : 3 = 9 with no remainder.
            lbRaad2.Text = "27 : 3    =    9"
            goedx.Visible = True
        ElseIf Totaal = "40" And lbTel2.Text = "4" Then
            ' Same closing-round pattern for the lbTel2 "4" task at Totaal "40". The skip branch
            ' above has already required lb18 to be empty.
            lb27.Text = ""
            lb27.ForeColor = Color.Red
            lbKlik.Visible = False
            pic0.Visible = False
            lbInfo1.Visible = True
            lbInfo2.Visible = False
            lbRaad6.Visible = False
            lbRaad2.Visible = False
        ElseIf lbTel2.Text = "4" And pic27.Visible = False Then
            ' Scoring click for lbTel2 "4". Besides the usual feedback, this branch also hides
            ' lbInfo1.
            lb27.ForeColor = Color.Blue
            pic27.Visible = True
            lbKlik.Visible = True
            fout1.Visible = False
            lbInfo1.Visible = False
            goed1.Visible = True
            goed2.Visible = False
            pic0.Visible = False
            ' Worked example: 27 : 9 = 3 with no remainder.
            lbRaad2.Text = "27 : 9    =    3"
            goedx.Visible = True
        ElseIf Totaal = "10" And lbTel3.Text = "1" Then
            ' Closing round for lbTel3 "1". 27 has no scoring branch in that task because 27 : 3
            ' leaves no remainder, so it is only cleared here, once lb24 is empty.
            lb27.Text = ""
            lbKlik.Visible = False
            pic0.Visible = False
            lbInfo1.Visible = True
            lbInfo2.Visible = False
            lbRaad5.Visible = False
            lbRaad6.Visible = False
            lbRaad2.Visible = False
            lbRaad0.Visible = False
            fout1.Visible = False
            btHulp.Visible = False
        ElseIf lbTel4.Text = "2" And Not Totaal = "20" And pic27.Visible = False Then
            ' Scoring branch for lbTel4 "2". The result goes to lbRaad4 together with goed2, and
            ' the branch stops counting at Totaal "20".
            lb27.ForeColor = Color.Blue
            pic27.Visible = True
            lbKlik.Visible = True
            fout1.Visible = False
            goed2.Visible = True
            goed1.Visible = False
            pic0.Visible = False
            ' Worked example: 27 = 8 × 3 + 3, which gives remainder 3.
            lbRaad4.Text = "27 : 8    =    3 en rest 3"
            goedx.Visible = True
        ElseIf Totaal = "30" And lbTel4.Text = "3" Then
            ' Closing round for lbTel4 "3", gated by lb18 in the skip branch; 27 never scores in
            ' that task.
            lb27.Text = ""
            lbKlik.Visible = False
            pic0.Visible = False
            lbInfo1.Visible = True
            lbInfo2.Visible = False
            lbRaad5.Visible = False
            lbRaad6.Visible = False
            lbRaad2.Visible = False
            lbRaad0.Visible = False
            fout1.Visible = False
            btHulp.Visible = False
        Else
            ' Also reached when a scoring task is at its target score and no other task condition
            ' holds, for example lbTel4 "2" with Totaal "20".
            fout1.Visible = True
            foutx.Visible = True

        End If
    End Sub
    ''' <summary>
    ''' 28 scores in the lbTel1 "3" (28 : 4), lbTel2 "2" (28 : 7) and lbTel3 "1" (28 : 3 rest 1)
    ''' tasks. It is only cleared in the closing rounds of lbTel3 "2" and lbTel4 "1".
    ''' </summary>
    Private Sub lb28_Click_1(sender As System.Object, e As System.EventArgs) Handles lb28.Click
        If lb28.Text = "" Then
            lbRaad2.Visible = True
            pic0.Visible = True
        ElseIf lbTel1.Text = "3" And pic28.Visible = True Or lbTel2.Text = "2" And pic28.Visible = True Or lbTel3.Text = "1" And pic28.Visible = True Then
            ' The repeat check covers only the three scoring tasks. In the closing-round tasks
            ' this handler never makes pic28 visible.
            lbKlik.Visible = True
            goed1.Visible = False
            goed2.Visible = False
            pic0.Visible = False
            fout1.Visible = False
            lbRaad0.Visible = False
            lbRaad1.Visible = False
            lbRaad3.Visible = False
            lbRaad4.Visible = False
            btHulp.Visible = False
            lbRaad6.Visible = True
            lbRaad2.Visible = True
            lbRaad2.Text = "Op dat getal klikte je al."
        ElseIf Totaal = "30" And Not lb24.Text = "" And lbTel1.Text = "3" Or Totaal = "20" And Not lb21.Text = "" And lbTel2.Text = "2" Or Totaal = "20" And Not lb24.Text = "" And lbTel3.Text = "2" Or Totaal = "10" And Not lb21.Text = "" And lbTel4.Text = "1" Then
            ' Skip check for four closing rounds. lb24 must be empty before 28 is cleared in the
            ' lbTel1 "3" (target 30) and lbTel3 "2" (target 20) rounds, and lb21 in the lbTel2 "2"
            ' (20) and lbTel4 "1" (10) rounds.
            lbInfo2.Visible = True
            lbInfo2.Text = "Geen getallen overslaan !"
            pic0.Visible = False
            lbKlik.Visible = False
            lbRaad0.Visible = False
            lbRaad1.Visible = False
            lbRaad2.Visible = False
            lbRaad3.Visible = False
            lbRaad4.Visible = False
            lbRaad5.Visible = False
            lbRaad6.Visible = False
        ElseIf Totaal = "30" And lbTel1.Text = "3" Then
            ' Closing round for lbTel1 "3" at Totaal "30". It sits before the lbTel1 "3" scoring
            ' branch, so at the target 28 is cleared and turned red instead of scored.
            lb28.Text = ""
            lb28.ForeColor = Color.Red
            lbKlik.Visible = False
            pic0.Visible = False
            lbInfo1.Visible = True
            lbInfo2.Visible = False
            lbRaad6.Visible = False
            lbRaad2.Visible = False
        ElseIf lbTel1.Text = "3" And pic28.Visible = False Then
            ' Scoring click for lbTel1 "3", reached only below the target of 30.
            lb28.ForeColor = Color.Blue
            pic28.Visible = True
            lbKlik.Visible = True
            fout1.Visible = False
            goed1.Visible = True
            goed2.Visible = False
            pic0.Visible = False
            ' Worked example: 28 : 4 = 7 with no remainder.
            lbRaad2.Text = "28 : 4    =    7"
            goedx.Visible = True
        ElseIf Totaal = "20" And lbTel2.Text = "2" Then
            ' Closing round for lbTel2 "2" at Totaal "20". It is placed above the lbTel2 "2"
            ' scoring branch for the same reason.
            lb28.Text = ""
            lb28.ForeColor = Color.Red
            lbKlik.Visible = False
            pic0.Visible = False
            lbInfo1.Visible = True
            lbInfo2.Visible = False
            lbRaad6.Visible = False
            lbRaad2.Visible = False
        ElseIf lbTel2.Text = "2" And pic28.Visible = False Then
            ' Scoring click for lbTel2 "2". Like the other second-divisor results, it writes to
            ' lbRaad4 and shows goed2.
            lb28.ForeColor = Color.Blue
            pic28.Visible = True
            lbKlik.Visible = True
            fout1.Visible = False
            goed2.Visible = True
            goed1.Visible = False
            pic0.Visible = False
            ' Worked example: 28 : 7 = 4 with no remainder.
            lbRaad4.Text = "28 : 7    =    4"
            goedx.Visible = True
        ElseIf Totaal < "9" And lbTel3.Text = "1" Then
            ' Hides every hint, the help button and the feedback images. It then uses lbInfo1 and
            ' lbInfo2 to tell the pupil that numbers with remainder 1 on division by 3 were missed
            ' and to keep clicking up to 10 points.
            lbInfo1.Visible = True
            lbInfo2.Visible = True
            fout1.Visible = False
            btHulp.Visible = False

            lbRaad0.Visible = False
            lbRaad1.Visible = False
            lbRaad2.Visible = False
            lbRaad3.Visible = False
            lbRaad4.Visible = False
            lbRaad5.Visible = False
            lbRaad6.Visible = False
            lbKlik.Visible = False
            goed1.Visible = False
            goed2.Visible = False
            pic0.Visible = False
            ' The message starts with the pupil's name from tbNaam. If the name is empty, the text
            ' begins with ", ".
            lbInfo1.Text = tbNaam.Text & ", je hebt niet op alle getallen geklikt die 1 als rest hebben als je ze door 3 deelt. "
            lbInfo2.Text = "Klik op de ontbrekende getallen tot je 10 punten hebt."
        ElseIf lbTel3.Text = "1" And Not Totaal = "10" And pic28.Visible = False Then
            ' This scoring branch shows goed3 rather than goed1 or goed2, and hides lbKlik instead
            ' of showing it.
            lb28.ForeColor = Color.Blue
            pic28.Visible = True
            lbKlik.Visible = False
            fout1.Visible = False

            goed3.Visible = True
            pic0.Visible = False
            ' Worked example: 28 = 3 × 9 + 1, which gives remainder 1.
            lbRaad4.Text = "28 : 3    =    9 en rest 1"
            goedx.Visible = True
        ElseIf Totaal = "20" And lbTel3.Text = "2" Then
            ' Closing round for lbTel3 "2" at Totaal "20". 28 : 4 leaves no remainder, so 28 is
            ' only cleared in that task.
            lb28.Text = ""
            lbKlik.Visible = False
            pic0.Visible = False
            lbInfo1.Visible = True
            lbInfo2.Visible = False
            lbRaad5.Visible = False
            lbRaad6.Visible = False
            lbRaad2.Visible = False
            lbRaad0.Visible = False
            fout1.Visible = False
            btHulp.Visible = False
        ElseIf Totaal = "10" And lbTel4.Text = "1" Then
            ' Closing round for lbTel4 "1" at Totaal "10", gated by lb21 in the skip branch.
            lb28.Text = ""
            lbKlik.Visible = False
            pic0.Visible = False
            lbInfo1.Visible = True
            lbInfo2.Visible = False
            lbRaad5.Visible = False
            lbRaad6.Visible = False
            lbRaad2.Visible = False
            lbRaad0.Visible = False
            fout1.Visible = False
            btHulp.Visible = False
        Else
            fout1.Visible = True
            foutx.Visible = True

        End If
    End Sub
    ''' <summary>
    ''' 29 scores only in the lbTel3 "2" task. Like 26, it has no skip or closing-round branch.
    ''' </summary>
    Private Sub lb29_Click_1(sender As System.Object, e As System.EventArgs) Handles lb29.Click
        If lb29.Text = "" Then
            lbRaad2.Visible = True
            pic0.Visible = True
        ElseIf lbTel3.Text = "2" And pic29.Visible = True Then
            ' As in lb26, this repeat branch also hides lbInfo1 and lbInfo2.
            lbKlik.Visible = True
            goed1.Visible = False
            goed2.Visible = False
            pic0.Visible = False
            fout1.Visible = False
            lbInfo1.Visible = False
            lbInfo2.Visible = False
            lbRaad0.Visible = False
            lbRaad1.Visible = False
            lbRaad3.Visible = False
            lbRaad4.Visible = False
            btHulp.Visible = False
            lbRaad6.Visible = True
            lbRaad2.Visible = True
            lbRaad2.Text = "Op dat getal klikte je al."
        ElseIf lbTel3.Text = "2" And Not Totaal = "20" And pic29.Visible = False Then
            ' Worked example: 4 × 7 = 28 and 29 − 28 = 1. Scoring stops at Totaal "20", after
            ' which a click goes to the Else branch.
            lb29.ForeColor = Color.Blue
            pic29.Visible = True
            lbKlik.Visible = True
            fout1.Visible = False
            goed2.Visible = True
            goed1.Visible = False
            pic0.Visible = False
            lbRaad4.Text = "29 : 4    =    7 en rest 1"
            goedx.Visible = True
        Else
            ' Every handler here marks a wrong click the same way, by showing both fout1 and
            ' foutx.
            fout1.Visible = True
            foutx.Visible = True

        End If
    End Sub
End Class
