' Handles presses on the 2 and 3 digit buttons of a times-table exercise form. Each press runs a
' fixed chain of text checks on the step counters lbTel1 to lbTel10, and the first counter that
' holds an expected step takes the press. That branch writes a digit or a complete fact into one
' of the numbered cell labels, moves the counter on and shows the goed pictures. One-press steps
' jump the counter to the next number, while a two-digit answer is split over two presses: the
' first leaves an "N-" value that a later press, often on another digit button, completes. The
' counters and cells are shared with the 4 and 5 button handlers of the same class, and a press
' that no counter expects only shows fout1 and foutx.
Partial Public Class maaltafels_4_5_6
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The lbTel labels hold each exercise's progress as text, not as a number. Every comparison is
    ''' an exact string match, so "3" and "3-" are different steps and a stray space matches no
    ''' branch.
    ''' </summary>
    Friend WithEvents lbTel10 As System.Windows.Forms.Label
    ''' <summary>
    ''' lb15 is one of the numbered cells that several counters write into. In the 2 handler, lbTel8
    ''' "15" puts "2" in it, lbTel5 "15-" puts "42" and lbTel9 "15-" puts "32". In the 3 handler,
    ''' lbTel2 "15" and lbTel9 "15" put "3" in it. So what the cell shows depends on which counter
    ''' is active.
    ''' </summary>
    Friend WithEvents lb15 As System.Windows.Forms.Label

    ''' <summary>
    ''' This handles the "2" button. It finds the one step where 2 is the expected entry, writes it,
    ''' advances that counter and shows a correct marker. If no step expects a 2, it shows the wrong
    ''' markers.
    ''' </summary>
    Private Sub Klik2_Click(sender As System.Object, e As System.EventArgs) Handles Klik2.Click

        ' The ElseIf chain stops at the first match, so the order of the counter checks matters.
        ' If two counters both held a matching value, only the one tested first would advance on
        ' this click.
        If lbTel1.Text = "3" Then
            ' Whole-sentence steps write the full product at once and move the counter straight to
            ' the next slot number, here from "3" to "4".
            lbTel1.Text = "4"
            ' The cell gets the whole fact and the Aqua/Red colours that mark it as finished. With
            ' lbTel1 now at "4", a second 2 press no longer matches this branch and falls through
            ' to the checks further down.
            lb3.Text = "2 x 5 = 10"
            lb3.BackColor = Color.Aqua
            lb3.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "18" Then
            ' lbTel1 step 18 writes the reversed fact into lb18 and moves the counter from "18" to
            ' "19". It shows goed2, while step 3 shows goed1.
            lbTel1.Text = "19"
            lb18.Text = "5 x 2 = 10"
            lb18.BackColor = Color.Aqua
            lb18.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "3" Then
            lbTel4.Text = "4"
            lb3.Text = "2 x 6 = 12"
            lb3.BackColor = Color.Aqua
            lb3.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "18" Then
            lbTel4.Text = "19"
            lb18.Text = "6 x 2 = 12"
            lb18.BackColor = Color.Aqua
            lb18.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "3" Then
            lbTel7.Text = "4"
            lb3.Text = "2 x 4 = 8"
            lb3.BackColor = Color.Aqua
            lb3.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "18" Then
            lbTel7.Text = "19"
            lb18.Text = "4 x 2 = 8"
            lb18.BackColor = Color.Aqua
            lb18.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "5" Then
            lbTel2.Text = "5-"
            lb5.Text = "2"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "7" Then
            lbTel2.Text = "7-"
            lb7.Text = "2"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "12" Then
            lbTel2.Text = "12-"
            lb12.Text = "2"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "18" Then
            lbTel2.Text = "18-"
            lb18.Text = "2"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "7" Then
            lbTel5.Text = "7-"
            lb7.Text = "2"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "12" Then
            lbTel5.Text = "12-"
            lb12.Text = "2"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "1-" Then
            lbTel5.Text = "2"
            lb1.Text = "42"
            lb1.BackColor = Color.Aqua
            lb1.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "8-" Then
            ' Completing branches go from "N-" to the next whole number, colour the cell and show
            ' goed2 rather than goed1. Example: "8-" becomes "9" with lb8 showing "12".
            lbTel5.Text = "9"
            lb8.Text = "12"
            lb8.BackColor = Color.Aqua
            lb8.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "10-" Then
            lbTel5.Text = "11"
            lb10.Text = "42"
            lb10.BackColor = Color.Aqua
            lb10.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "11-" Then
            lbTel5.Text = "12"
            lb11.Text = "12"
            lb11.BackColor = Color.Aqua
            lb11.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "15-" Then
            lbTel5.Text = "16"
            lb15.Text = "42"
            lb15.BackColor = Color.Aqua
            lb15.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "17-" Then
            lbTel5.Text = "18"
            lb17.Text = "42"
            lb17.BackColor = Color.Aqua
            lb17.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "1" Then
            lbTel8.Text = "1-"
            lb1.Text = "2"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "3" Then
            lbTel8.Text = "3-"
            lb3.Text = "2"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "5" Then
            lbTel8.Text = "5-"
            lb5.Text = "2"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "10" Then
            lbTel8.Text = "10-"
            lb10.Text = "2"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "15" Then
            lbTel8.Text = "15-"
            lb15.Text = "2"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "17" Then
            lbTel8.Text = "17-"
            lb17.Text = "2"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "18" Then
            lbTel8.Text = "18-"
            lb18.Text = "2"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "20" Then
            lbTel8.Text = "20-"
            lb20.Text = "2"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "2-" Then
            lbTel8.Text = "3"
            lb2.Text = "12"
            lb2.BackColor = Color.Aqua
            lb2.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "6-" Then
            lbTel8.Text = "7"
            lb6.Text = "32"
            lb6.BackColor = Color.Aqua
            lb6.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "8-" Then
            lbTel8.Text = "9"
            lb8.Text = "32"
            lb8.BackColor = Color.Aqua
            lb8.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "13-" Then
            lbTel8.Text = "14"
            lb13.Text = "32"
            lb13.BackColor = Color.Aqua
            lb13.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "14-" Then
            lbTel8.Text = "15"
            lb14.Text = "12"
            lb14.BackColor = Color.Aqua
            lb14.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "16-" Then
            lbTel8.Text = "17"
            lb16.Text = "12"
            lb16.BackColor = Color.Aqua
            lb16.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "5" Then
            lbTel9.Text = "5-"
            lb5.Text = "2"
            goed1.Visible = True
        ElseIf lbTel9.Text = "8" Then
            lbTel9.Text = "8-"
            lb8.Text = "2"
            goed1.Visible = True
        ElseIf lbTel9.Text = "12" Then
            lbTel9.Text = "12-"
            lb12.Text = "2"
            goed1.Visible = True
        ElseIf lbTel9.Text = "14" Then
            lbTel9.Text = "14-"
            lb14.Text = "2"
            goed1.Visible = True
        ElseIf lbTel9.Text = "17" Then
            lbTel9.Text = "17-"
            lb17.Text = "2"
            goed1.Visible = True
        ElseIf lbTel9.Text = "22" Then
            lbTel9.Text = "22-"
            lb2.Text = "2"
            goed1.Visible = True
        ElseIf lbTel9.Text = "26" Then
            lbTel9.Text = "26-"
            lb6.Text = "2"
            goed1.Visible = True
        ElseIf lbTel9.Text = "27" Then
            lbTel9.Text = "27-"
            lb7.Text = "2"
            goed1.Visible = True
        ElseIf lbTel9.Text = "30" Then
            lbTel9.Text = "30-"
            lb10.Text = "2"
            goed1.Visible = True
        ElseIf lbTel9.Text = "31" Then
            lbTel9.Text = "31-"
            lb11.Text = "2"
            goed1.Visible = True
        ElseIf lbTel9.Text = "33" Then
            lbTel9.Text = "33-"
            lb13.Text = "2"
            goed1.Visible = True
        ElseIf lbTel9.Text = "35" Then
            lbTel9.Text = "35-"
            lb15.Text = "2"
            goed1.Visible = True
        ElseIf lbTel9.Text = "37" Then
            lbTel9.Text = "37-"
            lb17.Text = "2"
            goed1.Visible = True
        ElseIf lbTel9.Text = "3-" Then
            lbTel9.Text = "4"
            lb3.Text = "42"
            lb3.BackColor = Color.Aqua
            lb3.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "10-" Then
            lbTel9.Text = "11"
            lb10.Text = "12"
            lb10.BackColor = Color.Aqua
            lb10.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "15-" Then
            lbTel9.Text = "16"
            lb15.Text = "32"
            lb15.BackColor = Color.Aqua
            lb15.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "18-" Then
            lbTel9.Text = "19"
            lb18.Text = "12"
            lb18.BackColor = Color.Aqua
            lb18.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "32-" Then
            lbTel9.Text = "33"
            lb12.Text = "42"
            lb12.BackColor = Color.Aqua
            lb12.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "36-" Then
            lbTel9.Text = "37"
            lb16.Text = "32"
            lb16.BackColor = Color.Aqua
            lb16.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True

        Else
            fout1.Visible = True
            foutx.Visible = True
            Exit Sub
        End If
        
        ' This check runs only after a branch that accepted the click; a wrong click leaves the
        ' handler in the Else branch before any sound is assigned.
        If aan.Visible = True Then
            ' The path is absolute, so the file has to exist at exactly this location on the
            ' machine running the program.
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed4.wav"
        End If
    End Sub

    ''' <summary>
    ''' This handles the "3" button. It follows the same scheme as the "2" handler: exact text
    ''' matches on the counters, a "-" suffix for a half-filled two-digit slot, and fout markers
    ''' when no step expects a 3.
    ''' </summary>
    Private Sub Klik3_Click(sender As System.Object, e As System.EventArgs) Handles Klik3.Click
        ' The 3 handler checks lbTel1, lbTel4 and lbTel7 first, just as the 2 handler does, but
        ' with slots 5 and 14 instead of 3 and 18. Each of these writes a complete fact in one
        ' press.
        If lbTel1.Text = "5" Then
            lbTel1.Text = "6"
            lb5.Text = "3 x 5 = 15"
            lb5.BackColor = Color.Aqua
            lb5.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "14" Then
            lbTel1.Text = "15"
            lb14.Text = "5 x 3 = 15"
            lb14.BackColor = Color.Aqua
            lb14.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "5" Then
            lbTel4.Text = "6"
            lb5.Text = "3 x 6 = 18"
            lb5.BackColor = Color.Aqua
            lb5.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "14" Then
            lbTel4.Text = "15"
            lb14.Text = "6 x 3 = 18"
            lb14.BackColor = Color.Aqua
            lb14.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "5" Then
            lbTel7.Text = "6"
            lb5.Text = "3 x 4 = 12"
            lb5.BackColor = Color.Aqua
            lb5.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "14" Then
            lbTel7.Text = "15"
            lb14.Text = "4 x 3 = 12"
            lb14.BackColor = Color.Aqua
            lb14.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "1" Then
            lbTel2.Text = "1-"
            lb1.Text = "3"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "3" Then
            lbTel2.Text = "3-"
            lb3.Text = "3"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "10" Then
            lbTel2.Text = "10-"
            lb10.Text = "3"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "15" Then
            lbTel2.Text = "15-"
            lb15.Text = "3"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "17" Then
            lbTel2.Text = "17-"
            lb17.Text = "3"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "20" Then
            lbTel2.Text = "20-"
            lb20.Text = "3"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "3" Then
            lbTel5.Text = "3-"
            lb3.Text = "3"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "5" Then
            ' Here the slot is written before the counter changes. The order has no effect,
            ' because nothing reads either label between the two assignments.
            lb5.Text = "3"
            lbTel5.Text = "5-"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "18" Then
            lbTel5.Text = "18-"
            lb18.Text = "3"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "20" Then
            lbTel5.Text = "20-"
            lb20.Text = "3"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "4" Then
            lbTel8.Text = "4-"
            lb4.Text = "3"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "6" Then
            lbTel8.Text = "6-"
            lb6.Text = "3"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "8" Then
            lbTel8.Text = "8-"
            lb8.Text = "3"
            goed1.Visible = True

            goedx.Visible = True
        ElseIf lbTel8.Text = "9" Then
            lbTel8.Text = "9-"
            lb9.Text = "3"
            goed1.Visible = True

            goedx.Visible = True
        ElseIf lbTel8.Text = "11" Then
            lbTel8.Text = "11-"
            lb11.Text = "3"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "13" Then
            lbTel8.Text = "13-"
            lb13.Text = "3"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "19" Then
            lbTel8.Text = "19-"
            lb19.Text = "3"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "4" Then
            lbTel9.Text = "4-"
            lb4.Text = "3"
            goed1.Visible = True
        ElseIf lbTel9.Text = "7" Then
            lbTel9.Text = "7-"
            lb7.Text = "3"
            goed1.Visible = True
        ElseIf lbTel9.Text = "15" Then
            lbTel9.Text = "15-"
            lb15.Text = "3"
            goed1.Visible = True
        ElseIf lbTel9.Text = "19" Then
            lbTel9.Text = "19-"
            lb19.Text = "3"
            goed1.Visible = True
        ElseIf lbTel9.Text = "20" Then
            lbTel9.Text = "20-"
            lb20.Text = "3"
            goed1.Visible = True
        ElseIf lbTel9.Text = "24" Then
            ' Counter "24" fills lb4 and "25" fills lb5, matching the wrap past 20 used for lbTel9
            ' in the "2" handler.
            lbTel9.Text = "24-"
            lb4.Text = "3"
            goed1.Visible = True
        ElseIf lbTel9.Text = "25" Then
            lbTel9.Text = "25-"
            lb5.Text = "3"
            goed1.Visible = True
        ElseIf lbTel9.Text = "29" Then
            lbTel9.Text = "29-"
            lb9.Text = "3"
            goed1.Visible = True
        ElseIf lbTel9.Text = "34" Then
            lbTel9.Text = "34-"
            lb14.Text = "3"
            goed1.Visible = True
        ElseIf lbTel9.Text = "36" Then
            lbTel9.Text = "36-"
            lb16.Text = "3"
            goed1.Visible = True
        ElseIf lbTel10.Text = "1" Then
            lbTel10.Text = "2"
            lb1.Text = "15  =  3 x 5"
            lb1.BackColor = Color.Aqua
            lb1.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel10.Text = "6" Then
            lbTel10.Text = "7"
            lb6.Text = "18  =  3 x 6"
            lb6.BackColor = Color.Aqua
            lb6.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel10.Text = "10" Then
            lbTel10.Text = "11"
            lb10.Text = "12  =  3 x 4"
            lb10.BackColor = Color.Aqua
            lb10.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel10.Text = "18" Then
            lbTel10.Text = "19"
            lb18.Text = "12  =  4 x 3"
            lb18.BackColor = Color.Aqua
            lb18.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel10.Text = "28" Then
            lbTel10.Text = "29"
            lb8.Text = "18  =  6 x 3"
            lb8.BackColor = Color.Aqua
            lb8.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        Else
            fout1.Visible = True
            foutx.Visible = True
            Exit Sub
        End If
        ' Sound is handled the same way as in the "2" handler, using the same file and the same
        ' absolute path.
        If aan.Visible = True Then
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed4.wav"
        End If
    End Sub

End Class
