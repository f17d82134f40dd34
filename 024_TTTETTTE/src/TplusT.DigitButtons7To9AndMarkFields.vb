' Checks presses of the digit buttons 7, 8 and 9 against a step-by-step exercise whose progress is
' held as text in the counter labels lbTel2, lbTel3, lbTel4, lbTel6 and lbTel7. Each handler runs
' one fixed ElseIf chain over those counters. The first counter whose text equals a step that
' expects this digit is advanced, the digit is written into one answer label, and a
' branch-specific goed picture plus goedx is shown. When no step expects the digit, all three fout
' pictures plus foutx are shown and no counter changes. The three handlers share the counters, so
' a press of one digit moves the position that the other two handlers test next.
Partial Public Class TplusT
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' goedx is made visible on every accepted press in all three handlers, next to the goed
    ''' picture chosen by the matching branch.
    ''' </summary>
    Friend WithEvents goedx As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' foutx, fout1a, fout1b and fout1c are made visible together, and only in the final Else of
    ''' each handler, when the press matched no expected step.
    ''' </summary>
    Friend WithEvents foutx As System.Windows.Forms.PictureBox
    Friend WithEvents fout1b As System.Windows.Forms.PictureBox
    Friend WithEvents goed1b As System.Windows.Forms.PictureBox
    Friend WithEvents goed2b As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' somE1, somT2, somT3 and T4 receive the pressed digit on lbTel2 steps: in this file somE1 on
    ''' steps ending in 2, somT2 on steps ending in 3, somT3 on steps ending in 9, and T4 only from
    ''' the step "27" in Klik7_Click.
    ''' </summary>
    Friend WithEvents somT2 As System.Windows.Forms.Label
    Friend WithEvents somE1 As System.Windows.Forms.Label
    Friend WithEvents T4 As System.Windows.Forms.Label
    Friend WithEvents somT3 As System.Windows.Forms.Label
    ''' <summary>
    ''' The lbTel labels hold the current step as text, and every test is an exact string
    ''' comparison. Text with extra spaces, or any value not listed in a chain, matches no branch
    ''' and counts as a wrong press. lbTel6 and lbTel7 can also carry a trailing "-" suffix.
    ''' </summary>
    Friend WithEvents lbTel6 As System.Windows.Forms.Label
    Friend WithEvents lbTel7 As System.Windows.Forms.Label
    Friend WithEvents lbTel4 As System.Windows.Forms.Label
    Friend WithEvents lbTel2 As System.Windows.Forms.Label
    Friend WithEvents lbTel3 As System.Windows.Forms.Label
    ''' <summary>
    ''' someen1, somtien1, tien2 and een1 receive digits on lbTel3 and lbTel4 steps; somtien1 is
    ''' paired with goed1a, een1 with goed2a, someen1 with goed3a, and tien2 with goed1a.
    ''' </summary>
    Friend WithEvents someen1 As System.Windows.Forms.Label
    Friend WithEvents somtien1 As System.Windows.Forms.Label
    Friend WithEvents tien2 As System.Windows.Forms.Label
    Friend WithEvents een1 As System.Windows.Forms.Label
    ''' <summary>
    ''' The goed pictures ending in a mark accepted lbTel3 and lbTel4 steps, those ending in b mark
    ''' lbTel2 steps, and those ending in c mark lbTel6 and lbTel7 steps.
    ''' </summary>
    Friend WithEvents goed3a As System.Windows.Forms.PictureBox
    Friend WithEvents goed1a As System.Windows.Forms.PictureBox
    Friend WithEvents goed2a As System.Windows.Forms.PictureBox
    Friend WithEvents fout1a As System.Windows.Forms.PictureBox
    Friend WithEvents fout1c As System.Windows.Forms.PictureBox
    Friend WithEvents goed1c As System.Windows.Forms.PictureBox
    Friend WithEvents goed2c As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' tien takes the digit on a plain-number lbTel6 or lbTel7 step, which also gains a "-" suffix;
    ''' een takes it on a suffixed lbTel7 step, which then moves to the next plain number.
    ''' </summary>
    Friend WithEvents een As System.Windows.Forms.Label
    Friend WithEvents tien As System.Windows.Forms.Label

    ''' <summary>
    ''' The chain order sets priority: lbTel2 is tested first, then lbTel3, lbTel4, lbTel6 and
    ''' lbTel7. If two counters both hold a value that expects 7, only the earlier one moves, and
    ''' each press advances at most one counter.
    ''' </summary>
    Private Sub Klik7_Click(sender As System.Object, e As System.EventArgs) Handles Klik7.Click
        ' lbTel2 moves up by one per accepted press. The neighbouring steps 32 and 33 accept two
        ' 7s in a row: the first fills somE1 and the second fills somT2.
        If lbTel2.Text = "32" Then
            lbTel2.Text = "33"
            somE1.Text = "7"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "33" Then
            lbTel2.Text = "34"
            somT2.Text = "7"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "39" Then
            lbTel2.Text = "40"
            somT3.Text = "7"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "72" Then
            lbTel2.Text = "73"
            somE1.Text = "7"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "73" Then
            lbTel2.Text = "74"
            somT2.Text = "7"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "79" Then
            lbTel2.Text = "80"
            somT3.Text = "7"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "27" Then
            lbTel2.Text = "28"
            T4.Text = "7"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "33" Then
            lbTel3.Text = "34"
            tien2.Text = "7"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "45" Then
            lbTel3.Text = "46"
            somtien1.Text = "7"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "65" Then
            lbTel3.Text = "66"
            somtien1.Text = "7"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "5" Then
            lbTel4.Text = "6"
            somtien1.Text = "7"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "22" Then
            lbTel4.Text = "23"
            een1.Text = "7"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "26" Then
            lbTel4.Text = "31"
            someen1.Text = "7"
            goed3a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "45" Then
            lbTel4.Text = "46"
            somtien1.Text = "7"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "55" Then
            lbTel4.Text = "56"
            somtien1.Text = "7"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "5" Then
            lbTel6.Text = "5-"
            tien.Text = "7"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "6" Then
            lbTel6.Text = "6-"
            tien.Text = "7"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "15" Then
            lbTel6.Text = "15-"
            tien.Text = "7"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "17" Then
            lbTel6.Text = "17-"
            tien.Text = "7"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "38" Then
            lbTel6.Text = "38-"
            tien.Text = "7"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "1" Then
            lbTel7.Text = "1-"
            tien.Text = "7"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "5" Then
            lbTel7.Text = "5-"
            tien.Text = "7"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "10" Then
            lbTel7.Text = "10-"
            tien.Text = "7"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "16" Then
            lbTel7.Text = "16-"
            tien.Text = "7"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "21" Then
            lbTel7.Text = "21-"
            tien.Text = "7"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "23" Then
            lbTel7.Text = "23-"
            tien.Text = "7"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "24" Then
            lbTel7.Text = "24-"
            tien.Text = "7"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "37" Then
            lbTel7.Text = "37-"
            tien.Text = "7"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "5-" Then
            lbTel7.Text = "6"
            een.Text = "7"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "11-" Then
            lbTel7.Text = "12"
            een.Text = "7"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "16-" Then
            lbTel7.Text = "17"
            een.Text = "7"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "21-" Then
            lbTel7.Text = "22"
            een.Text = "7"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "27-" Then
            lbTel7.Text = "28"
            een.Text = "7"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "38-" Then
            lbTel7.Text = "39"
            een.Text = "7"
            goed2c.Visible = True
            goedx.Visible = True
        Else
            fout1a.Visible = True
            fout1b.Visible = True
            fout1c.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Uses the same chain shape and priority as Klik7_Click, with the steps that expect 8. The
    ''' lbTel2 steps 2, 3 and 9 follow the same pattern as 32, 33 and 39 for 7.
    ''' </summary>
    Private Sub Klik8_Click(sender As System.Object, e As System.EventArgs) Handles Klik8.Click
        If lbTel2.Text = "2" Then
            lbTel2.Text = "3"
            somE1.Text = "8"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "3" Then
            lbTel2.Text = "4"
            somT2.Text = "8"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "9" Then
            lbTel2.Text = "10"
            somT3.Text = "8"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "5" Then
            lbTel3.Text = "6"
            somtien1.Text = "8"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "55" Then
            lbTel3.Text = "56"
            somtien1.Text = "8"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "85" Then
            lbTel3.Text = "86"
            somtien1.Text = "8"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "95" Then
            lbTel3.Text = "96"
            somtien1.Text = "8"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "15" Then
            lbTel4.Text = "16"
            somtien1.Text = "8"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "65" Then
            lbTel4.Text = "66"
            somtien1.Text = "8"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "72" Then
            lbTel4.Text = "73"
            een1.Text = "8"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "75" Then
            lbTel4.Text = "76"
            somtien1.Text = "8"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "76" Then
            lbTel4.Text = "81"
            someen1.Text = "8"
            goed3a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "85" Then
            lbTel4.Text = "86"
            somtien1.Text = "8"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "95" Then
            lbTel4.Text = "96"
            somtien1.Text = "8"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "13" Then
            lbTel6.Text = "13-"
            tien.Text = "8"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "19" Then
            lbTel6.Text = "19-"
            tien.Text = "8"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "21" Then
            lbTel6.Text = "21-"
            tien.Text = "8"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "22" Then
            lbTel6.Text = "22-"
            tien.Text = "8"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "25" Then
            lbTel6.Text = "25-"
            tien.Text = "8"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "27" Then
            lbTel6.Text = "27-"
            tien.Text = "8"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "39" Then
            lbTel6.Text = "39-"
            tien.Text = "8"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "2" Then
            lbTel7.Text = "2-"
            tien.Text = "8"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "4" Then
            lbTel7.Text = "4-"
            tien.Text = "8"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "7" Then
            lbTel7.Text = "7-"
            tien.Text = "8"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "9" Then
            lbTel7.Text = "9-"
            tien.Text = "8"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "11" Then
            lbTel7.Text = "11-"
            tien.Text = "8"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "12" Then
            lbTel7.Text = "12-"
            tien.Text = "8"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "13" Then
            lbTel7.Text = "13-"
            tien.Text = "8"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "17" Then
            lbTel7.Text = "17-"
            tien.Text = "8"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "20" Then
            lbTel7.Text = "20-"
            tien.Text = "8"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "31" Then
            lbTel7.Text = "31-"
            tien.Text = "8"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "33" Then
            lbTel7.Text = "33-"
            tien.Text = "8"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "34" Then
            lbTel7.Text = "34-"
            tien.Text = "8"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "38" Then
            lbTel7.Text = "38-"
            tien.Text = "8"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "12-" Then
            lbTel7.Text = "13"
            een.Text = "8"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "14-" Then
            lbTel7.Text = "15"
            een.Text = "8"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "22-" Then
            lbTel7.Text = "23"
            een.Text = "8"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "24-" Then
            lbTel7.Text = "25"
            een.Text = "8"
            goed2c.Visible = True
            goedx.Visible = True
        Else
            fout1a.Visible = True
            fout1b.Visible = True
            fout1c.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Same chain and priority as the other handlers, for 9. The lbTel2 steps come in three blocks,
    ''' 22/23/29, 42/43/49 and 82/83/89, and each block fills somE1, somT2 and then somT3.
    ''' </summary>
    Private Sub Klik9_Click(sender As System.Object, e As System.EventArgs) Handles Klik9.Click
        If lbTel2.Text = "22" Then
            lbTel2.Text = "23"
            somE1.Text = "9"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "23" Then
            lbTel2.Text = "24"
            somT2.Text = "9"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "29" Then
            lbTel2.Text = "30"
            somT3.Text = "9"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "42" Then
            lbTel2.Text = "43"
            somE1.Text = "9"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "43" Then
            lbTel2.Text = "44"
            somT2.Text = "9"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "49" Then
            lbTel2.Text = "50"
            somT3.Text = "9"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "82" Then
            lbTel2.Text = "83"
            somE1.Text = "9"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "83" Then
            lbTel2.Text = "84"
            somT2.Text = "9"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "89" Then
            lbTel2.Text = "90"
            somT3.Text = "9"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "25" Then
            lbTel3.Text = "26"
            somtien1.Text = "9"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "35" Then
            lbTel3.Text = "36"
            somtien1.Text = "9"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "35" Then
            lbTel4.Text = "36"
            somtien1.Text = "9"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "42" Then
            lbTel4.Text = "43"
            een1.Text = "9"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "46" Then
            lbTel4.Text = "51"
            someen1.Text = "9"
            goed3a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "16" Then
            lbTel6.Text = "16-"
            tien.Text = "9"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "18" Then
            lbTel6.Text = "18-"
            tien.Text = "9"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "24" Then
            lbTel6.Text = "24-"
            tien.Text = "9"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "30" Then
            lbTel6.Text = "30-"
            tien.Text = "9"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "31" Then
            lbTel6.Text = "31-"
            tien.Text = "9"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "33" Then
            lbTel6.Text = "33-"
            tien.Text = "9"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "40" Then
            lbTel6.Text = "40-"
            tien.Text = "9"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "6" Then
            lbTel7.Text = "6-"
            tien.Text = "9"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "14" Then
            lbTel7.Text = "14-"
            tien.Text = "9"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "15" Then
            lbTel7.Text = "15-"
            tien.Text = "9"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "18" Then
            lbTel7.Text = "18-"
            tien.Text = "9"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "19" Then
            lbTel7.Text = "19-"
            tien.Text = "9"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "25" Then
            lbTel7.Text = "25-"
            tien.Text = "9"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "26" Then
            lbTel7.Text = "26-"
            tien.Text = "9"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "29" Then
            lbTel7.Text = "29-"
            tien.Text = "9"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "30" Then
            lbTel7.Text = "30-"
            tien.Text = "9"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "32" Then
            lbTel7.Text = "32-"
            tien.Text = "9"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "36" Then
            lbTel7.Text = "36-"
            tien.Text = "9"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "39" Then
            lbTel7.Text = "39-"
            tien.Text = "9"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "40" Then
            lbTel7.Text = "40-"
            tien.Text = "9"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "6-" Then
            lbTel7.Text = "7"
            een.Text = "9"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "20-" Then
            lbTel7.Text = "21"
            een.Text = "9"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "25-" Then
            lbTel7.Text = "26"
            een.Text = "9"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "35-" Then
            lbTel7.Text = "36"
            een.Text = "9"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "39-" Then
            ' "39-" becomes "40", a step that this handler also accepts, so a run of 9s continues
            ' from "40" to "40-" and then to "41".
            lbTel7.Text = "40"
            een.Text = "9"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "40-" Then
            lbTel7.Text = "41"
            een.Text = "9"
            goed2c.Visible = True
            goedx.Visible = True
        Else
            fout1a.Visible = True
            fout1b.Visible = True
            fout1c.Visible = True
            foutx.Visible = True
        End If
    End Sub

End Class
