' Handles presses of the digit buttons 5, 6 and 7 in a step-by-step exercise, and declares the
' labels and pictures those handlers write to. Each press looks up the current texts of lbTel2,
' lbTel3, lbTel4, lbTel5 and lbTel7 in a fixed table. On a match it writes the digit into one
' label, shows a goed picture together with goedx, and moves that counter to its next step. The
' counters are shared by the three handlers, so one answer often runs through several of them in
' turn, each picking up the step the last one left. A press that matches no step shows the fout
' pictures instead.
Partial Public Class TEplusT
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The lbTel labels hold the step counters as text. Steps are compared as exact strings, so
    ''' "5", " 5" and "05" are different steps. A step only matches when its text equals a listed
    ''' value character for character.
    ''' </summary>
    Friend WithEvents lbTel5 As System.Windows.Forms.Label
    ''' <summary>
    ''' lbTel7 alternates between a plain step and the same step with a trailing dash. A press on
    ''' "n" writes tien and sets "n-", and a press on "n-" writes een and moves on, so each step
    ''' takes two presses. For example, from "28" the digit 5 gives "28-" and then 6 gives "29",
    ''' leaving 5 in tien and 6 in een.
    ''' </summary>
    Friend WithEvents lbTel7 As System.Windows.Forms.Label
    Friend WithEvents lbTel2 As System.Windows.Forms.Label
    Friend WithEvents somtien1 As System.Windows.Forms.Label
    Friend WithEvents een2 As System.Windows.Forms.Label
    Friend WithEvents tien2 As System.Windows.Forms.Label
    Friend WithEvents tien1 As System.Windows.Forms.Label
    ''' <summary>
    ''' goed1a, goed2a and goed3a are the marks for lbTel3 steps. goed1a is shown with tien1, tien2
    ''' and somtien1, goed2a with een1 and een2, and goed3a with someen1.
    ''' </summary>
    Friend WithEvents goed1a As System.Windows.Forms.PictureBox
    Friend WithEvents goed1b As System.Windows.Forms.PictureBox
    Friend WithEvents goed2b As System.Windows.Forms.PictureBox
    Friend WithEvents goed3b As System.Windows.Forms.PictureBox
    Friend WithEvents somE2 As System.Windows.Forms.Label
    Friend WithEvents somT2 As System.Windows.Forms.Label
    Friend WithEvents somE1 As System.Windows.Forms.Label
    Friend WithEvents somT1 As System.Windows.Forms.Label
    Friend WithEvents somE3 As System.Windows.Forms.Label
    Friend WithEvents somT3 As System.Windows.Forms.Label
    Friend WithEvents E3 As System.Windows.Forms.Label
    Friend WithEvents T3 As System.Windows.Forms.Label
    Friend WithEvents E4 As System.Windows.Forms.Label
    Friend WithEvents T4 As System.Windows.Forms.Label
    Friend WithEvents E2 As System.Windows.Forms.Label
    Friend WithEvents T8d As System.Windows.Forms.Label
    Friend WithEvents somE4d As System.Windows.Forms.Label
    Friend WithEvents somT4d As System.Windows.Forms.Label
    Friend WithEvents somT3d As System.Windows.Forms.Label
    Friend WithEvents E4d As System.Windows.Forms.Label
    Friend WithEvents somE2d As System.Windows.Forms.Label
    Friend WithEvents somT2d As System.Windows.Forms.Label
    Friend WithEvents goed3d As System.Windows.Forms.PictureBox
    Friend WithEvents somE1d As System.Windows.Forms.Label
    ''' <summary>
    ''' goed1c and goed2c are the marks for lbTel7 steps. goed1c is shown whenever tien takes a
    ''' digit, and goed2c whenever een does.
    ''' </summary>
    Friend WithEvents goed1c As System.Windows.Forms.PictureBox
    Friend WithEvents goed2c As System.Windows.Forms.PictureBox
    Friend WithEvents een As System.Windows.Forms.Label
    Friend WithEvents tien As System.Windows.Forms.Label

    ''' <summary>
    ''' Runs for the digit 5. Each listed step says which label takes the 5 and which mark appears.
    ''' Any other step counts as a wrong answer.
    ''' </summary>
    Private Sub Klik5_Click(sender As System.Object, e As System.EventArgs) Handles Klik5.Click
        ' Counters are tried in a fixed order: lbTel2, lbTel3, lbTel4, lbTel5, then lbTel7. Only
        ' the first match advances. If two counters sit on listed steps at once, only the earlier
        ' one moves. All three digit handlers keep this order.
        If lbTel2.Text = "1" Then
            lbTel2.Text = "2" : E2.Text = "5" : goed1b.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "6" Then
            ' The counter jumps from 6 to 8. A step 7 entry for lbTel2 is not reached by this
            ' press.
            lbTel2.Text = "8" : E3.Text = "5" : goed2b.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "11" Then
            lbTel2.Text = "12" : E2.Text = "5" : goed1b.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "15" Then
            lbTel2.Text = "16" : T3.Text = "5" : goed1b.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "21" Then
            lbTel2.Text = "22" : E2.Text = "5" : goed1b.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "26" Then
            ' As at step 6, one value is skipped here: the counter goes from 26 straight to 28.
            lbTel2.Text = "28" : E3.Text = "5" : goed2b.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "31" Then
            lbTel2.Text = "32" : E2.Text = "5" : goed1b.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "35" Then
            lbTel2.Text = "36" : T3.Text = "5" : goed1b.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "48" Then
            lbTel2.Text = "49" : E4.Text = "5" : goed2b.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "54" Then
            lbTel2.Text = "55" : somE2.Text = "5" : goed2b.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "58" Then
            lbTel2.Text = "59" : E4.Text = "5" : goed2b.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "60" Then
            ' In these three handlers goed3b appears only together with somE3: here and at steps
            ' 30, 70 and 100 in Klik7.
            lbTel2.Text = "61" : somE3.Text = "5" : goed3b.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "63" Then
            lbTel2.Text = "64" : somT2.Text = "5" : goed1b.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "65" Then
            lbTel2.Text = "66" : T3.Text = "5" : goed1b.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "69" Then
            lbTel2.Text = "70" : somT3.Text = "5" : goed1b.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "77" Then
            lbTel2.Text = "78" : T4.Text = "5" : goed1b.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "36" Then
            ' The counter jumps from 36 to 41, past steps 37 to 40.
            lbTel3.Text = "41" : someen1.Text = "5" : goed3a.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "43" Then
            lbTel3.Text = "44" : tien2.Text = "5" : goed1a.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "54" Then
            lbTel3.Text = "55" : een2.Text = "5" : goed2a.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "61" Then
            lbTel3.Text = "62" : tien1.Text = "5" : goed1a.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "71" Then
            lbTel3.Text = "72" : tien1.Text = "5" : goed1a.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "75" Then
            lbTel3.Text = "76" : somtien1.Text = "5" : goed1a.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "83" Then
            lbTel3.Text = "84" : tien2.Text = "5" : goed1a.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "94" Then
            lbTel3.Text = "95" : een2.Text = "5" : goed2a.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "26" Then
            ' This works with Klik7. From 26 the digit 5 gives 27 and fills somT3d, then 7 at 27
            ' gives 28 and fills somE3d.
            lbTel4.Text = "27" : somT3d.Text = "5" : goed2d.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "30" Then
            lbTel4.Text = "31" : somT4d.Text = "5" : goed3d.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "34" Then
            ' lbTel4 steps ending in 4 write E4d with goed2d, and steps ending in 9 write T8d with
            ' goed1d. This holds for both 34 to 49 here and 4 to 19 in Klik7.
            lbTel4.Text = "35" : E4d.Text = "5" : goed2d.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "39" Then
            lbTel4.Text = "40" : T8d.Text = "5" : goed1d.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "44" Then
            lbTel4.Text = "45" : E4d.Text = "5" : goed2d.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "49" Then
            lbTel4.Text = "50" : T8d.Text = "5" : goed1d.Visible = True : goedx.Visible = True
        ElseIf lbTel5.Text = "26" Then
            ' Together with Klik7, the counter runs like this: from 25, 7 gives 26 with somT3d, 5
            ' gives 27 with somE3d, 7 gives 28 with somT4d, and 5 gives 31 with somE4d.
            lbTel5.Text = "27" : somE3d.Text = "5" : goed2d.Visible = True : goedx.Visible = True
        ElseIf lbTel5.Text = "28" Then
            ' The counter jumps from 28 to 31, past steps 29 and 30.
            lbTel5.Text = "31" : somE4d.Text = "5" : goed3d.Visible = True : goedx.Visible = True
        ElseIf lbTel5.Text = "41" Then
            lbTel5.Text = "42" : somT1d.Text = "5" : goed1d.Visible = True : goedx.Visible = True
        ElseIf lbTel5.Text = "43" Then
            lbTel5.Text = "44" : somT2d.Text = "5" : goed1d.Visible = True : goedx.Visible = True
        ElseIf lbTel7.Text = "2" Then
            lbTel7.Text = "2-" : tien.Text = "5" : goed1c.Visible = True : goedx.Visible = True
        ElseIf lbTel7.Text = "3" Then
            lbTel7.Text = "3-" : tien.Text = "5" : goed1c.Visible = True : goedx.Visible = True
        ElseIf lbTel7.Text = "14" Then
            lbTel7.Text = "14-" : tien.Text = "5" : goed1c.Visible = True : goedx.Visible = True
        ElseIf lbTel7.Text = "19" Then
            lbTel7.Text = "19-" : tien.Text = "5" : goed1c.Visible = True : goedx.Visible = True
        ElseIf lbTel7.Text = "28" Then
            lbTel7.Text = "28-" : tien.Text = "5" : goed1c.Visible = True : goedx.Visible = True
        ElseIf lbTel7.Text = "4-" Then
            lbTel7.Text = "5" : een.Text = "5" : goed2c.Visible = True : goedx.Visible = True
        ElseIf lbTel7.Text = "5-" Then
            lbTel7.Text = "6" : een.Text = "5" : goed2c.Visible = True : goedx.Visible = True
        ElseIf lbTel7.Text = "8-" Then
            lbTel7.Text = "9" : een.Text = "5" : goed2c.Visible = True : goedx.Visible = True
        ElseIf lbTel7.Text = "12-" Then
            ' "12-" and "13-" both take 5 as their second digit. Between them, a separate tens
            ' press must turn "13" into "13-" before a second 5 is matched.
            lbTel7.Text = "13" : een.Text = "5" : goed2c.Visible = True : goedx.Visible = True
        ElseIf lbTel7.Text = "13-" Then
            lbTel7.Text = "14" : een.Text = "5" : goed2c.Visible = True : goedx.Visible = True
        Else
            ' No counter changes on a miss, so the next press is checked against the same step.
            ' Nothing in these handlers hides the fout pictures again.
            fout1a.Visible = True : fout1b.Visible = True : fout1c.Visible = True : fout1d.Visible = True : foutx.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Runs for the digit 6, with the same counter order and the same wrong-answer handling as the
    ''' digit 5.
    ''' </summary>
    Private Sub Klik6_Click(sender As System.Object, e As System.EventArgs) Handles Klik6.Click
        ' lbTel2 first appears in this handler at 83. Klik5 fills the same four labels at 63, 65,
        ' 69 and 77, and these branches repeat that pattern twenty steps later.
        If lbTel2.Text = "83" Then
            lbTel2.Text = "84" : somT2.Text = "6" : goed1b.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "85" Then
            lbTel2.Text = "86" : T3.Text = "6" : goed1b.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "89" Then
            lbTel2.Text = "90" : somT3.Text = "6" : goed1b.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "97" Then
            lbTel2.Text = "98" : T4.Text = "6" : goed1b.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "5" Then
            lbTel3.Text = "6" : somtien1.Text = "6" : goed1a.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "21" Then
            lbTel3.Text = "22" : tien1.Text = "6" : goed1a.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "31" Then
            lbTel3.Text = "32" : tien1.Text = "6" : goed1a.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "35" Then
            ' From 35, the digit 6 writes somtien1 and gives 36, then Klik5 takes 5 at 36, writes
            ' someen1 and jumps to 41. Steps 5 and 6 work the same way with Klik7: 6 and then 7
            ' take lbTel3 from 5 to 11.
            lbTel3.Text = "36" : somtien1.Text = "6" : goed1a.Visible = True : goedx.Visible = True
        ElseIf lbTel5.Text = "46" Then
            lbTel5.Text = "47" : somE3d.Text = "6" : goed2d.Visible = True : goedx.Visible = True
        ElseIf lbTel5.Text = "48" Then
            ' The counter jumps from 48 to 100. None of the three handlers here lists "100" for
            ' lbTel5, so later presses only count as right if another counter matches.
            lbTel5.Text = "100" : somE4d.Text = "6" : goed3d.Visible = True : goedx.Visible = True
        ElseIf lbTel7.Text = "7" Then
            lbTel7.Text = "7-" : tien.Text = "6" : goed1c.Visible = True : goedx.Visible = True
        ElseIf lbTel7.Text = "10" Then
            lbTel7.Text = "10-" : tien.Text = "6" : goed1c.Visible = True : goedx.Visible = True
        ElseIf lbTel7.Text = "15" Then
            ' Step 15 expects 6 for both halves. This branch turns "15" into "15-", and the "15-"
            ' branch below turns it into "16", so 66 takes two presses of this button. Because the
            ' branches are ElseIf, one press never runs both. Step 24 works the same way.
            lbTel7.Text = "15-" : tien.Text = "6" : goed1c.Visible = True : goedx.Visible = True
        ElseIf lbTel7.Text = "24" Then
            lbTel7.Text = "24-" : tien.Text = "6" : goed1c.Visible = True : goedx.Visible = True
        ElseIf lbTel7.Text = "9-" Then
            ' This press ends step 9 with "10". A further 6 is matched by the "10" branch above
            ' and gives "10-", so two presses of 6 finish one step and start the next.
            lbTel7.Text = "10" : een.Text = "6" : goed2c.Visible = True : goedx.Visible = True
        ElseIf lbTel7.Text = "15-" Then
            lbTel7.Text = "16" : een.Text = "6" : goed2c.Visible = True : goedx.Visible = True
        ElseIf lbTel7.Text = "17-" Then
            lbTel7.Text = "18" : een.Text = "6" : goed2c.Visible = True : goedx.Visible = True
        ElseIf lbTel7.Text = "24-" Then
            lbTel7.Text = "25" : een.Text = "6" : goed2c.Visible = True : goedx.Visible = True
        ElseIf lbTel7.Text = "25-" Then
            lbTel7.Text = "26" : een.Text = "6" : goed2c.Visible = True : goedx.Visible = True
        ElseIf lbTel7.Text = "28-" Then
            lbTel7.Text = "29" : een.Text = "6" : goed2c.Visible = True : goedx.Visible = True
        Else
            ' As in Klik5, a miss only shows the fout pictures and leaves every counter unchanged.
            fout1a.Visible = True : fout1b.Visible = True : fout1c.Visible = True : fout1d.Visible = True : foutx.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Runs for the digit 7, with the same counter order and the same wrong-answer handling as the
    ''' other digits.
    ''' </summary>
    Private Sub Klik7_Click(sender As System.Object, e As System.EventArgs) Handles Klik7.Click
        ' Steps 12 and 13 both expect 7. The first press fills somT1 and sets "13"; the second
        ' fills somT2 and sets "14". Steps 52 and 53 repeat this pattern.
        If lbTel2.Text = "12" Then
            lbTel2.Text = "13" : somT1.Text = "7" : goed2b.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "13" Then
            lbTel2.Text = "14" : somT2.Text = "7" : goed1b.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "19" Then
            lbTel2.Text = "20" : somT3.Text = "7" : goed1b.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "22" Then
            lbTel2.Text = "23" : somE1.Text = "7" : goed2b.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "24" Then
            lbTel2.Text = "25" : somE2.Text = "7" : goed2b.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "30" Then
            lbTel2.Text = "31" : somE3.Text = "7" : goed3b.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "52" Then
            lbTel2.Text = "53" : somT1.Text = "7" : goed2b.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "53" Then
            lbTel2.Text = "54" : somT2.Text = "7" : goed1b.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "59" Then
            lbTel2.Text = "60" : somT3.Text = "7" : goed1b.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "62" Then
            lbTel2.Text = "63" : somE1.Text = "7" : goed2b.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "64" Then
            lbTel2.Text = "65" : somE2.Text = "7" : goed2b.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "70" Then
            lbTel2.Text = "71" : somE3.Text = "7" : goed3b.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "88" Then
            lbTel2.Text = "89" : E4.Text = "7" : goed2b.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "94" Then
            lbTel2.Text = "95" : somE2.Text = "7" : goed2b.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "98" Then
            lbTel2.Text = "99" : E4.Text = "7" : goed2b.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "100" Then
            ' After this press lbTel2 reads "101", which no branch in these three handlers
            ' matches.
            lbTel2.Text = "101" : somE3.Text = "7" : goed3b.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "2" Then
            lbTel3.Text = "3" : een1.Text = "7" : goed2a.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "6" Then
            ' The counter jumps from 6 to 11, past steps 7 to 10.
            lbTel3.Text = "11" : someen1.Text = "7" : goed3a.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "12" Then
            ' This skips step 13: the counter goes from 12 straight to 14.
            lbTel3.Text = "14" : een1.Text = "7" : goed2a.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "85" Then
            lbTel3.Text = "86" : somtien1.Text = "7" : goed1a.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "4" Then
            lbTel4.Text = "5" : E4d.Text = "7" : goed2d.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "9" Then
            lbTel4.Text = "10" : T8d.Text = "7" : goed1d.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "14" Then
            lbTel4.Text = "15" : E4d.Text = "7" : goed2d.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "19" Then
            lbTel4.Text = "20" : T8d.Text = "7" : goed1d.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "23" Then
            lbTel4.Text = "24" : E3d.Text = "7" : goed1d.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "27" Then
            lbTel4.Text = "28" : somE3d.Text = "7" : goed1d.Visible = True : goedx.Visible = True
        ElseIf lbTel5.Text = "5" Then
            lbTel5.Text = "6" : somT3d.Text = "7" : goed1d.Visible = True : goedx.Visible = True
        ElseIf lbTel5.Text = "7" Then
            lbTel5.Text = "8" : somT4d.Text = "7" : goed1d.Visible = True : goedx.Visible = True
        ElseIf lbTel5.Text = "12" Then
            lbTel5.Text = "13" : somE1d.Text = "7" : goed2d.Visible = True : goedx.Visible = True
        ElseIf lbTel5.Text = "14" Then
            lbTel5.Text = "15" : somE2d.Text = "7" : goed2d.Visible = True : goedx.Visible = True
        ElseIf lbTel5.Text = "25" Then
            ' somT3d and somT4d are filled at steps 5 and 7 and again twenty steps later at 25 and
            ' 27. Only the later pair is followed by the somE3d and somE4d steps of Klik5 at 26
            ' and 28.
            lbTel5.Text = "26" : somT3d.Text = "7" : goed1d.Visible = True : goedx.Visible = True
        ElseIf lbTel5.Text = "27" Then
            lbTel5.Text = "28" : somT4d.Text = "7" : goed1d.Visible = True : goedx.Visible = True
        ElseIf lbTel7.Text = "18" Then
            ' This follows Klik6: 6 at "17-" gives "18" and fills een, and then 7 here sets "18-"
            ' and fills tien.
            lbTel7.Text = "18-" : tien.Text = "7" : goed1c.Visible = True : goedx.Visible = True
        ElseIf lbTel7.Text = "26" Then
            lbTel7.Text = "26-" : tien.Text = "7" : goed1c.Visible = True : goedx.Visible = True
        ElseIf lbTel7.Text = "37" Then
            lbTel7.Text = "37-" : tien.Text = "7" : goed1c.Visible = True : goedx.Visible = True
        ElseIf lbTel7.Text = "7-" Then
            lbTel7.Text = "8" : een.Text = "7" : goed2c.Visible = True : goedx.Visible = True
        ElseIf lbTel7.Text = "36-" Then
            ' After "37" is set here, a second press of 7 is matched by the "37" branch above and
            ' gives "37-", so one 7 ends step 36 and the next starts step 37.
            lbTel7.Text = "37" : een.Text = "7" : goed2c.Visible = True : goedx.Visible = True
        Else
            ' As in the other two handlers, a miss leaves every counter where it was.
            fout1a.Visible = True : fout1b.Visible = True : fout1c.Visible = True : fout1d.Visible = True : foutx.Visible = True
        End If
    End Sub
End Class
