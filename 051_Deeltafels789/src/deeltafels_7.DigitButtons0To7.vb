' A step-by-step exercise on a Windows form, driven by eight digit buttons, 0 through 7. The
' counter labels lbTel2, lbTel4, lbTel6, lbTel7 and lbTel8 each hold the current step number as
' text. Each handler tests those labels in a fixed order against the steps where its digit is the
' expected answer. The first label that matches is advanced by one, and a goed control plus goedx
' is shown. If no label matches, fout1a and foutx are shown and every counter is left as it was.
' Because the step numbers live only in the label texts, changing a label's text is what moves the
' exercise forward.
Partial Public Class deeltafels_7
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Digit 0 is correct at three steps. For example, lbTel2 at "8" becomes "9". Each branch
    ''' writes the next number as a literal string rather than computing it, so the digit-to-step
    ''' table is spread across the handlers.
    ''' </summary>
    Private Sub Klik0_Click_1(sender As System.Object, e As System.EventArgs) Handles Klik0.Click
        ' The ElseIf chain stops at the first match. If lbTel2 were "8" while lbTel4 held "19",
        ' only lbTel2 would advance, so the order of the labels in the chain decides which
        ' exercise a press counts for.
        If lbTel2.Text = "8" Then
            lbTel2.Text = "9"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "19" Then
            lbTel4.Text = "20"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "18" Then
            lbTel6.Text = "19"
            goed2a.Visible = True
            goedx.Visible = True
        Else
            ' When no step matches, the pressed digit counts as wrong and no counter changes, so
            ' the same step still waits for the right digit. These handlers only ever set the goed
            ' and fout controls to visible and never hide them.
            fout1a.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Digit 1 is correct at four steps, one per counter from lbTel2 to lbTel7. For example, lbTel6
    ''' at "7" goes to "8", after which Klik4's lbTel6 "8" branch expects digit 4.
    ''' </summary>
    Private Sub Klik1_Click_1(sender As System.Object, e As System.EventArgs) Handles Klik1.Click
        If lbTel2.Text = "11" Then
            lbTel2.Text = "12"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "8" Then
            lbTel4.Text = "9"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "7" Then
            lbTel6.Text = "8"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "30" Then
            lbTel7.Text = "31"
            goed2a.Visible = True
            goedx.Visible = True
        Else
            fout1a.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Digit 2 covers several steps of the same counter, for example lbTel7 at "1", "6" and "10",
    ''' and lbTel8 at "5", "11" and "15". These never clash because a counter holds one value at a
    ''' time, and each correct press moves it on by exactly one.
    ''' </summary>
    Private Sub Klik2_Click_1(sender As System.Object, e As System.EventArgs) Handles Klik2.Click
        If lbTel2.Text = "3" Then
            lbTel2.Text = "4"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "1" Then
            lbTel4.Text = "2"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "1" Then
            lbTel6.Text = "2"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "1" Then
            lbTel7.Text = "2"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "6" Then
            lbTel7.Text = "7"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "10" Then
            lbTel7.Text = "11"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "5" Then
            lbTel8.Text = "6"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "11" Then
            lbTel8.Text = "12"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "15" Then
            lbTel8.Text = "16"
            goed1a.Visible = True
            goedx.Visible = True
        Else
            fout1a.Visible = True
            foutx.Visible = True
        End If
    End Sub

    Private Sub Klik3_Click_1(sender As System.Object, e As System.EventArgs) Handles Klik3.Click
        ' lbTel2 at "1" is answered by digit 3 here, moving to "2". From there Klik7 takes it to
        ' "3", Klik2 to "4", and then Klik7 four times in a row to "8".
        If lbTel2.Text = "1" Then
            lbTel2.Text = "2"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "20" Then
            lbTel4.Text = "21"
            ' Which of goed1a, goed2a or goed3a appears depends only on the step. In these
            ' handlers goed3a appears on five steps: lbTel4 20→21 here, lbTel2 20→21 (digit 4),
            ' lbTel7 40→41 (digit 5), lbTel7 20→21 (digit 6) and lbTel6 20→21 (digit 7).
            goed3a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "5" Then
            lbTel6.Text = "6"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "8" Then
            lbTel7.Text = "9"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "14" Then
            lbTel7.Text = "15"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "18" Then
            lbTel7.Text = "19"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "17" Then
            lbTel8.Text = "18"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "22" Then
            lbTel8.Text = "23"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "26" Then
            lbTel8.Text = "27"
            goed2a.Visible = True
            goedx.Visible = True
        Else
            fout1a.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Digit 4 is correct at eight steps across all five counters.
    ''' </summary>
    Private Sub Klik4_Click_1(sender As System.Object, e As System.EventArgs) Handles Klik4.Click
        If lbTel2.Text = "20" Then
            lbTel2.Text = "21"
            goed3a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "7" Then
            lbTel4.Text = "8"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "8" Then
            lbTel6.Text = "9"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "21-" Then
            lbTel7.Text = "22"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "25" Then
            lbTel7.Text = "26"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "34" Then
            lbTel7.Text = "35"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "23" Then
            lbTel8.Text = "24"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "31" Then
            lbTel8.Text = "32"
            goed1a.Visible = True
            goedx.Visible = True
        Else
            fout1a.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Digit 5 handles nine steps. Two of them sit close together on lbTel7 ("37" and "40") and
    ''' three on lbTel8 ("24", "27", "29").
    ''' </summary>
    Private Sub Klik5_Click_1(sender As System.Object, e As System.EventArgs) Handles Klik5.Click
        If lbTel2.Text = "14" Then
            lbTel2.Text = "15"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "11" Then
            lbTel4.Text = "12"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "12" Then
            lbTel6.Text = "13"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "2" Then
            lbTel7.Text = "3"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "37" Then
            lbTel7.Text = "38"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "40" Then
            ' Moving lbTel7 from "40" to "41" shows goed3a instead of goed1a or goed2a.
            lbTel7.Text = "41"
            goed3a.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "24" Then
            lbTel8.Text = "25"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "27" Then
            lbTel8.Text = "28"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "29" Then
            lbTel8.Text = "30"
            goed1a.Visible = True
            goedx.Visible = True
        Else
            fout1a.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Digit 6 handles nine steps. lbTel7 at "20" goes to "21" with goed3a, and lbTel8 has three
    ''' steps at "33", "36" and "38".
    ''' </summary>
    Private Sub Klik6_Click_1(sender As System.Object, e As System.EventArgs) Handles Klik6.Click
        If lbTel2.Text = "17" Then
            lbTel2.Text = "18"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "18" Then
            lbTel4.Text = "19"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "13" Then
            lbTel6.Text = "14"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "12" Then
            lbTel7.Text = "13"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "16" Then
            lbTel7.Text = "17"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "20" Then
            lbTel7.Text = "21"
            goed3a.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "33" Then
            lbTel8.Text = "34"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "36" Then
            lbTel8.Text = "37"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "38" Then
            lbTel8.Text = "39"
            goed2a.Visible = True
            goedx.Visible = True
        Else
            fout1a.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Digit 7 answers the most steps of any handler. It is tested against ten lbTel2 values before
    ''' the other counters, so whenever lbTel2 is at one of those values, it takes precedence over
    ''' every other label.
    ''' </summary>
    Private Sub Klik7_Click_1(sender As System.Object, e As System.EventArgs) Handles Klik7.Click
        If lbTel2.Text = "2" Then
            lbTel2.Text = "3"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "4" Then
            lbTel2.Text = "5"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "5" Then
            lbTel2.Text = "6"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "6" Then
            lbTel2.Text = "7"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "7" Then
            lbTel2.Text = "8"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "9" Then
            lbTel2.Text = "10"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "10" Then
            lbTel2.Text = "11"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "12" Then
            lbTel2.Text = "13"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "15" Then
            lbTel2.Text = "16"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "16" Then
            lbTel2.Text = "17"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "4" Then
            lbTel4.Text = "5"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "20" Then
            lbTel6.Text = "21"
            goed3a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "5" Then
            lbTel7.Text = "6"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "17" Then
            lbTel7.Text = "18"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "24" Then
            lbTel7.Text = "25"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "28" Then
            lbTel7.Text = "29"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "31" Then
            lbTel7.Text = "32"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "32" Then
            lbTel7.Text = "33"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "33" Then
            lbTel7.Text = "34"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "39" Then
            lbTel7.Text = "40"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "1" Then
            lbTel8.Text = "2"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "3" Then
            lbTel8.Text = "4"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "7" Then
            lbTel8.Text = "8"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "8" Then
            lbTel8.Text = "9"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "12" Then
            lbTel8.Text = "13"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "21-" Then
            lbTel8.Text = "22"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "28" Then
            lbTel8.Text = "29"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "35" Then
            lbTel8.Text = "36"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "37" Then
            lbTel8.Text = "38"
            goed1a.Visible = True
            goedx.Visible = True
        Else
            fout1a.Visible = True
            foutx.Visible = True
        End If

    End Sub
End Class
