' Handles the 7, 8, 9 and 10 answer keys of a times-table drill whose whole progress is kept as
' text in the step-counter labels lbTel1 to lbTel10. Each click walks one ElseIf chain keyed on
' those counters. A matching branch advances its counter, writes into the slot label for that step
' and shows the goed markers. A press that matches no branch shows fout1 and foutx and leaves
' every counter unchanged. Two-digit answers take two presses: one branch writes the first digit
' and adds a dash to the counter, and a branch for the other digit completes the number and drops
' the dash. The success sound is set only after a matching branch, because the wrong-answer path
' exits first.
Partial Public Class maaltafels_1_2_9
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each press is checked against the step counters in a fixed order (lbTel1, lbTel4, lbTel5,
    ''' lbTel7, lbTel8, lbTel9, lbTel10), and only the first counter whose text matches moves on. If
    ''' two counters hold a matching value at the same time, the later one is left alone by this
    ''' press. Counters are compared as exact strings, so "4" and "4-" are different steps.
    ''' </summary>
    Private Sub Klik7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik7.Click

        ' The slot receives the whole sum 7 x 2 = 14 as text rather than the pressed digit alone.
        If lbTel1.Text = "4" Then
            lbTel1.Text = "5"
            ' The counter value names the slot that is filled: step 4 writes lb4 and moves the
            ' counter to 5. An aqua background with red text marks the line as solved.
            lb4.Text = "7 x 2 = 14"
            lb4.BackColor = Color.Aqua
            lb4.ForeColor = Color.Red
            ' Branches differ in which of goed1 or goed2 they show: this one shows goed2 and the
            ' step-15 one shows goed1. goedx goes with either in every branch that marks a slot
            ' solved.
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "15" Then
            lbTel1.Text = "16"
            lb15.Text = "2 x 7 = 14"
            lb15.BackColor = Color.Aqua
            lb15.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "4" Then
            lbTel4.Text = "5"
            lb4.Text = "7 x 3 = 21"
            lb4.BackColor = Color.Aqua
            lb4.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "15" Then
            lbTel4.Text = "16"
            lb15.Text = "3 x 7 = 21"
            lb15.BackColor = Color.Aqua
            lb15.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "4-" Then
            lbTel5.Text = "5"
            ' The whole number replaces the slot text, so the first digit written earlier is
            ' overwritten rather than appended to.
            lb4.Text = "27"
            lb4.BackColor = Color.Aqua
            lb4.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "9-" Then
            lbTel5.Text = "10"
            lb9.Text = "27"
            lb9.BackColor = Color.Aqua
            lb9.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "19-" Then
            lbTel5.Text = "20"
            lb19.Text = "27"
            lb19.BackColor = Color.Aqua
            lb19.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "4" Then
            lbTel7.Text = "5"
            lb4.Text = "7 x 9 = 63"
            lb4.BackColor = Color.Aqua
            lb4.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "15" Then
            lbTel7.Text = "16"
            lb15.Text = "9 x 7 = 63"
            lb15.BackColor = Color.Aqua
            lb15.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "1" Then
            lbTel8.Text = "1-"
            lb1.Text = "7"
            goed1.Visible = True
        ElseIf lbTel8.Text = "6" Then
            lbTel8.Text = "6-"
            lb6.Text = "7"
            goed1.Visible = True
        ElseIf lbTel8.Text = "11" Then
            lbTel8.Text = "11-"
            lb11.Text = "7"
            goed1.Visible = True
        ElseIf lbTel8.Text = "13" Then
            lbTel8.Text = "13-"
            lb13.Text = "7"
            goed1.Visible = True
        ElseIf lbTel8.Text = "2-" Then
            lbTel8.Text = "3"
            lb2.Text = "27"
            lb2.BackColor = Color.Aqua
            lb2.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "14-" Then
            lbTel8.Text = "15"
            lb14.Text = "27"
            lb14.BackColor = Color.Aqua
            lb14.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "16-" Then
            lbTel8.Text = "17"
            lb16.Text = "27"
            lb16.BackColor = Color.Aqua
            lb16.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "13" Then
            lbTel9.Text = "13-"
            lb13.Text = "7"
            goed1.Visible = True
        ElseIf lbTel9.Text = "33" Then
            lbTel9.Text = "33-"
            lb13.Text = "7"
            goed1.Visible = True
        ElseIf lbTel9.Text = "23-" Then
            lbTel9.Text = "24"
            lb3.Text = "27"
            lb3.BackColor = Color.Aqua
            lb3.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "34-" Then
            lbTel9.Text = "35"
            lb14.Text = "27"
            lb14.BackColor = Color.Aqua
            lb14.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel10.Text = "10" Then
            lbTel10.Text = "11"
            lb10.Text = "63  =  7 x 9"
            lb10.BackColor = Color.Aqua
            lb10.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel10.Text = "17" Then
            lbTel10.Text = "18"
            lb17.Text = "21  =  3 x 7"
            lb17.BackColor = Color.Aqua
            lb17.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel10.Text = "32" Then
            lbTel10.Text = "33"
            lb12.Text = "14  =  2 x 7"
            lb12.BackColor = Color.Aqua
            lb12.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel10.Text = "35" Then
            lbTel10.Text = "36"
            lb15.Text = "14  =  7 x 2"
            lb15.BackColor = Color.Aqua
            lb15.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        Else
            ' A press with no matching branch changes no counter and no slot, so the same step
            ' stays open and the next press is checked against it again.
            fout1.Visible = True
            foutx.Visible = True
            Exit Sub
        End If
        ' The sound is set after a right press only, and only while aan is visible. The
        ' path is absolute, so the file has to be at exactly that location for anything to play.
        If aan.Visible = True Then
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed4.wav"
        End If
    End Sub

    ''' <summary>
    ''' This uses the same matching scheme as the 7 button. An 8 can be a whole answer (lbTel2 step
    ''' 7 puts "8" into lb7), the first digit of an answer (lbTel8 "4" becomes "4-"), or the last
    ''' digit of 18 (lbTel2 "4-" puts "18" into lb4).
    ''' </summary>
    Private Sub Klik8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik8.Click

        ' lbTel1 step 6 puts 8 x 2 = 16 in lb6, and step 17 puts the swapped 2 x 8 = 16 in lb17.
        ' Both add one to the counter.
        If lbTel1.Text = "6" Then
            lbTel1.Text = "7"
            lb6.Text = "8 x 2 = 16"
            lb6.BackColor = Color.Aqua
            lb6.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "17" Then
            lbTel1.Text = "18"
            lb17.Text = "2 x 8 = 16"
            lb17.BackColor = Color.Aqua
            lb17.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "4-" Then
            lbTel2.Text = "5"
            lb4.Text = "18"
            lb4.BackColor = Color.Aqua
            lb4.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "7" Then
            lbTel2.Text = "8"
            lb7.Text = "8"
            lb7.BackColor = Color.Aqua
            lb7.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "9-" Then
            lbTel2.Text = "10"
            lb9.Text = "18"
            lb9.BackColor = Color.Aqua
            lb9.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "12" Then
            lbTel2.Text = "13"
            lb12.Text = "8"
            lb12.BackColor = Color.Aqua
            lb12.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "19-" Then
            lbTel2.Text = "20"
            lb19.Text = "18"
            lb19.BackColor = Color.Aqua
            lb19.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "6" Then
            lbTel4.Text = "7"
            lb6.Text = "8 x 3 = 24"
            lb6.BackColor = Color.Aqua
            lb6.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "17" Then
            lbTel4.Text = "18"
            lb17.Text = "3 x 8 = 24"
            lb17.BackColor = Color.Aqua
            lb17.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "3-" Then
            lbTel5.Text = "4"
            lb3.Text = "18"
            lb3.BackColor = Color.Aqua
            lb3.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "20-" Then
            lbTel5.Text = "21"
            lb20.Text = "18"
            lb20.BackColor = Color.Aqua
            lb20.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "6" Then
            lbTel7.Text = "7"
            lb6.Text = "8 x 9 = 72"
            lb6.BackColor = Color.Aqua
            lb6.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "16" Then
            lbTel7.Text = "17"
            lb16.Text = "9 x 8 = 72"
            lb16.BackColor = Color.Aqua
            lb16.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "4" Then
            ' The first digit goes into lb4 without highlight. The "4-" left in lbTel8 is then the
            ' only value of lbTel8 that a later "-" branch in these handlers can complete.
            lbTel8.Text = "4-"
            lb4.Text = "8"
            goed1.Visible = True
        ElseIf lbTel8.Text = "9" Then
            lbTel8.Text = "9-"
            lb9.Text = "8"
            goed1.Visible = True
        ElseIf lbTel9.Text = "5" Then
            lbTel9.Text = "5-"
            lb5.Text = "8"
            goed1.Visible = True
        ElseIf lbTel9.Text = "39" Then
            lbTel9.Text = "39-"
            lb19.Text = "8"
            goed1.Visible = True
        ElseIf lbTel9.Text = "1-" Then
            lbTel9.Text = "2"
            lb1.Text = "18"
            lb1.BackColor = Color.Aqua
            lb1.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "6" Then
            lbTel9.Text = "7"
            lb6.Text = "8"
            lb6.BackColor = Color.Aqua
            lb6.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "7-" Then
            lbTel9.Text = "8"
            lb7.Text = "18"
            lb7.BackColor = Color.Aqua
            lb7.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "9-" Then
            lbTel9.Text = "10"
            lb9.Text = "18"
            lb9.BackColor = Color.Aqua
            lb9.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "11-" Then
            lbTel9.Text = "12"
            lb11.Text = "18"
            lb11.BackColor = Color.Aqua
            lb11.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "12" Then
            lbTel9.Text = "13"
            lb12.Text = "8"
            lb12.BackColor = Color.Aqua
            lb12.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel10.Text = "16" Then
            lbTel10.Text = "17"
            lb16.Text = "16  =  2 x 8"
            lb16.BackColor = Color.Aqua
            lb16.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel10.Text = "27" Then
            lbTel10.Text = "28"
            lb7.Text = "24  =  3 x 8"
            lb7.BackColor = Color.Aqua
            lb7.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel10.Text = "37" Then
            lbTel10.Text = "38"
            lb17.Text = "24  =  8 x 3"
            lb17.BackColor = Color.Aqua
            lb17.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        Else
            fout1.Visible = True
            foutx.Visible = True
            Exit Sub
        End If
        If aan.Visible = True Then
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed4.wav"
        End If
    End Sub

    ''' <summary>
    ''' 9 completes whole sums on lbTel1, lbTel4 and lbTel7, one-digit answers on lbTel5 and lbTel9,
    ''' and reverse sums on lbTel10. No branch here reads or writes a "-" step, so a 9 never starts
    ''' or finishes a two-digit answer.
    ''' </summary>
    Private Sub Klik9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik9.Click

        ' 9 completes sums on lbTel1 at steps 1 and 13 (9 x 2 and 2 x 9), filling lb1 and lb13 and
        ' adding one to the counter.
        If lbTel1.Text = "1" Then
            lbTel1.Text = "2"
            lb1.Text = "9 x 2 = 18"
            lb1.BackColor = Color.Aqua
            lb1.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "13" Then
            lbTel1.Text = "14"
            lb13.Text = "2 x 9 = 18"
            lb13.BackColor = Color.Aqua
            lb13.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "1" Then
            lbTel4.Text = "2"
            lb1.Text = "9 x 3 = 27"
            lb1.BackColor = Color.Aqua
            lb1.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "13" Then
            lbTel4.Text = "14"
            lb13.Text = "3 x 9 = 27"
            lb13.BackColor = Color.Aqua
            lb13.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "11" Then
            lbTel5.Text = "12"
            lb11.Text = "9"
            lb11.BackColor = Color.Aqua
            lb11.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "14" Then
            lbTel5.Text = "15"
            lb14.Text = "9"
            lb14.BackColor = Color.Aqua
            lb14.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel7.Text = "1" Then
            lbTel7.Text = "2"
            lb1.Text = "9 x 9 = 81"
            lb1.BackColor = Color.Aqua
            lb1.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "13" Then
            lbTel7.Text = "14"
            lb13.Text = "9 x 9 = 81"
            lb13.BackColor = Color.Aqua
            lb13.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "22" Then
            lbTel9.Text = "23"
            lb2.Text = "9"
            lb2.BackColor = Color.Aqua
            lb2.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel10.Text = "1" Then
            lbTel10.Text = "2"
            lb1.Text = "18  =  9 x 2"
            lb1.BackColor = Color.Aqua
            lb1.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel10.Text = "5" Then
            lbTel10.Text = "6"
            lb5.Text = "81  =  9 x 9"
            lb5.BackColor = Color.Aqua
            lb5.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel10.Text = "8" Then
            lbTel10.Text = "9"
            lb8.Text = "36  =  9 x 4"
            lb8.BackColor = Color.Aqua
            lb8.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel10.Text = "13" Then
            lbTel10.Text = "14"
            lb13.Text = "72  =  8 x 9"
            lb13.BackColor = Color.Aqua
            lb13.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel10.Text = "23" Then
            lbTel10.Text = "24"
            lb3.Text = "27  =  9 x 3"
            lb3.BackColor = Color.Aqua
            lb3.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel10.Text = "24" Then
            lbTel10.Text = "25"
            lb4.Text = "54  =  9 x 6"
            lb4.BackColor = Color.Aqua
            lb4.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel10.Text = "29" Then
            lbTel10.Text = "30"
            lb9.Text = "45  =  5 x 9"
            lb9.BackColor = Color.Aqua
            lb9.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel10.Text = "31" Then
            lbTel10.Text = "32"
            lb11.Text = "63  =  9 x 7"
            lb11.BackColor = Color.Aqua
            lb11.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel10.Text = "33" Then
            lbTel10.Text = "34"
            lb13.Text = "72  =  9 x 8"
            lb13.BackColor = Color.Aqua
            lb13.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel10.Text = "34" Then
            lbTel10.Text = "35"
            lb14.Text = "27  =  3 x 9"
            lb14.BackColor = Color.Aqua
            lb14.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel10.Text = "36" Then
            lbTel10.Text = "37"
            lb16.Text = "36  =  4 x 9"
            lb16.BackColor = Color.Aqua
            lb16.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel10.Text = "39" Then
            lbTel10.Text = "40"
            lb19.Text = "81  =  9 x 9"
            lb19.BackColor = Color.Aqua
            lb19.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        Else
            fout1.Visible = True
            foutx.Visible = True
            Exit Sub
        End If
        If aan.Visible = True Then
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed4.wav"
        End If
    End Sub

    ''' <summary>
    ''' Only the times-ten steps are handled here. At any other step a 10 counts as wrong and no
    ''' counter moves.
    ''' </summary>
    Private Sub klik10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles klik10.Click
        ' lbTel1 has times-ten steps at 11 and 19, giving 10 x 2 = 20 in lb11 and 2 x 10 = 20 in
        ' lb19.
        If lbTel1.Text = "11" Then
            lbTel1.Text = "12"
            lb11.Text = "10 x 2 = 20"
            lb11.BackColor = Color.Aqua
            lb11.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "19" Then
            lbTel1.Text = "20"
            lb19.Text = "2 x 10 = 20"
            lb19.BackColor = Color.Aqua
            lb19.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "11" Then
            ' lbTel4 and lbTel7 both use step 11 and slot lb11. lbTel4 is tested first, so if both
            ' counters stand at 11, one press writes 10 x 3 = 30 and lbTel7 stays at 11 for the
            ' next press of 10.
            lbTel4.Text = "12"
            lb11.Text = "10 x 3 = 30"
            lb11.BackColor = Color.Aqua
            lb11.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "11" Then
            lbTel7.Text = "12"
            lb11.Text = "10 x 9 = 90"
            lb11.BackColor = Color.Aqua
            lb11.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        Else
            ' A wrong 10 leaves every counter as it was and skips the sound block below.
            fout1.Visible = True
            foutx.Visible = True
            Exit Sub
        End If
        If aan.Visible = True Then
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed4.wav"
        End If
    End Sub
End Class
