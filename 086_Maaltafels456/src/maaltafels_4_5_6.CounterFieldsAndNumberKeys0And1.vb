' Declares part of the form's controls and handles clicks on Klik0 and Klik1, which enter the
' digits 0 and 1 for the times-table drill. Exercise progress lives in the text of the lbTel
' counter labels. Each click finds the first counter holding a step that this digit answers,
' writes the answer into the matching lb label, advances the counter and shows the goed pictures;
' if no counter matches, it shows the fout pictures instead. A two-digit answer takes two clicks:
' the first digit is written and the counter gets a trailing "-", and the click for the second
' digit completes it. After an accepted click, a sound is requested through the media player when
' aan is visible.
Partial Public Class maaltafels_4_5_6
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shown for a completed two-digit answer and for the n x 0 answers written into lb20, while
    ''' goed1 covers first digits and the other whole answers.
    ''' </summary>
    Friend WithEvents goed2 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Media player whose URL both key handlers set to a wave file after an accepted click;
    ''' assigning URL loads that file into the player.
    ''' </summary>
    Friend WithEvents audio As AxWMPLib.AxWindowsMediaPlayer
    Friend WithEvents aan As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' The lbTel labels are the counters. Their text is a step number, or a step number followed by
    ''' "-" while only the first digit of a two-digit answer is showing. The handlers compare and
    ''' assign these strings directly, so the text must match exactly.
    ''' </summary>
    Friend WithEvents lbTel8 As System.Windows.Forms.Label
    Friend WithEvents lbTel9 As System.Windows.Forms.Label
    Friend WithEvents lbTel5 As System.Windows.Forms.Label
    Friend WithEvents lbTel7 As System.Windows.Forms.Label
    Friend WithEvents lbTel4 As System.Windows.Forms.Label
    Friend WithEvents lbTel1 As System.Windows.Forms.Label
    Friend WithEvents lbTel2 As System.Windows.Forms.Label
    ''' <summary>
    ''' The lb labels show the answers, and for steps up to 20 the step number picks the label, so
    ''' step 8 writes lb8.
    ''' </summary>
    Friend WithEvents lb2 As System.Windows.Forms.Label
    Friend WithEvents lb6 As System.Windows.Forms.Label
    Friend WithEvents lb7 As System.Windows.Forms.Label
    Friend WithEvents lb8 As System.Windows.Forms.Label
    Friend WithEvents lb10 As System.Windows.Forms.Label
    Friend WithEvents lb11 As System.Windows.Forms.Label
    Friend WithEvents lb12 As System.Windows.Forms.Label
    Friend WithEvents lb18 As System.Windows.Forms.Label
    Friend WithEvents lb19 As System.Windows.Forms.Label
    Friend WithEvents lb20 As System.Windows.Forms.Label
    Friend WithEvents lb14 As System.Windows.Forms.Label
    Friend WithEvents lb16 As System.Windows.Forms.Label
    Friend WithEvents lb13 As System.Windows.Forms.Label
    Friend WithEvents lb17 As System.Windows.Forms.Label
    Friend WithEvents lb3 As System.Windows.Forms.Label
    Friend WithEvents lb4 As System.Windows.Forms.Label
    Friend WithEvents lb5 As System.Windows.Forms.Label
    Friend WithEvents lb9 As System.Windows.Forms.Label
    Friend WithEvents lb1 As System.Windows.Forms.Label
    Friend WithEvents Cyrono As System.Windows.Forms.WebBrowser
    ''' <summary>
    ''' Shown for any click that no branch accepts and for a wrong entry in groep or T3; no handler
    ''' in this class hides it again.
    ''' </summary>
    Friend WithEvents fout1 As System.Windows.Forms.PictureBox

    ''' <summary>
    ''' Handles the digit 0. Each branch is one exercise step: the click fills in the expected
    ''' answer, colours its label and shows a tick. Any other state counts as a wrong digit.
    ''' </summary>
    Private Sub Klik0_Click(sender As Object, e As EventArgs) Handles Klik0.Click
        ' Counters are tested in this fixed order, and the first one holding a matching value
        ' takes the click. A later counter with a matching value waits for another click, so
        ' reordering the branches changes which exercise answers.
        If lbTel1.Text = "7" Then
            ' lbTel1 takes the 5 table, as the answer texts show: step 7 is 0 x 5 and step 20 is 5
            ' x 0, and this single click completes each of them.
            lbTel1.Text = "8"
            lb7.Text = "0 x 5 = 0"
            lb7.BackColor = Color.Aqua
            lb7.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "20" Then
            lbTel1.Text = "21"
            lb20.Text = "5 x 0 = 0"
            lb20.BackColor = Color.Aqua
            lb20.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "7" Then
            ' lbTel4 follows the same steps for the 6 table.
            lbTel4.Text = "8"
            lb7.Text = "0 x 6 = 0"
            lb7.BackColor = Color.Aqua
            lb7.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "20" Then
            lbTel4.Text = "21"
            lb20.Text = "6 x 0 = 0"
            lb20.BackColor = Color.Aqua
            lb20.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "7" Then
            ' lbTel7 does the same for the 4 table.
            lbTel7.Text = "8"
            lb7.Text = "0 x 4 = 0"
            lb7.BackColor = Color.Aqua
            lb7.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "20" Then
            lbTel7.Text = "21"
            lb20.Text = "4 x 0 = 0"
            lb20.BackColor = Color.Aqua
            lb20.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "3-" Then
            ' A counter ending in "-" already shows its first digit, so 0 completes a tens answer:
            ' here lb3 becomes 30, and the counter drops the "-" and moves on to 4.
            lbTel2.Text = "4"
            lb3.Text = "30"
            lb3.BackColor = Color.Aqua
            lb3.ForeColor = Color.Red
            ' The completed answer gets goed2, while a first digit or a whole answer (the branches
            ' above) gets goed1.
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "6-" Then
            lbTel2.Text = "7"
            lb6.Text = "40"
            lb6.BackColor = Color.Aqua
            lb6.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "7-" Then
            lbTel2.Text = "8"
            lb7.Text = "20"
            lb7.BackColor = Color.Aqua
            lb7.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "8-" Then
            ' For step 8, Klik1 first turns lbTel2 from 8 into 8- and writes 1 into lb8; this
            ' branch then writes 10 and sets the counter to 9. Step 11 runs the same way into
            ' lb11.
            lbTel2.Text = "9"
            lb8.Text = "10"
            lb8.BackColor = Color.Aqua
            lb8.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "11-" Then
            lbTel2.Text = "12"
            lb11.Text = "10"
            lb11.BackColor = Color.Aqua
            lb11.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "12-" Then
            lbTel2.Text = "13"
            lb12.Text = "20"
            lb12.BackColor = Color.Aqua
            lb12.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "13-" Then
            lbTel2.Text = "14"
            lb13.Text = "40"
            lb13.BackColor = Color.Aqua
            lb13.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "20-" Then
            lbTel2.Text = "21"
            lb20.Text = "30"
            lb20.BackColor = Color.Aqua
            lb20.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "5-" Then
            ' lbTel5 completes steps 5 and 18 with 30 here, while lbTel8 below completes the same
            ' two steps with 20.
            lbTel5.Text = "6"
            lb5.Text = "30"
            lb5.BackColor = Color.Aqua
            lb5.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "18-" Then
            lbTel5.Text = "19"
            lb18.Text = "30"
            lb18.BackColor = Color.Aqua
            lb18.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel8.Text = "5-" Then
            lbTel8.Text = "6"
            lb5.Text = "20"
            lb5.BackColor = Color.Aqua
            lb5.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "18-" Then
            lbTel8.Text = "19"
            lb18.Text = "20"
            lb18.BackColor = Color.Aqua
            lb18.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel9.Text = "4-" Then
            ' lbTel9 has the most branches this digit completes, running up to step 39.
            lbTel9.Text = "5"
            lb4.Text = "30"
            lb4.BackColor = Color.Aqua
            lb4.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "8-" Then
            lbTel9.Text = "9"
            lb8.Text = "20"
            lb8.BackColor = Color.Aqua
            lb8.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "9-" Then
            lbTel9.Text = "10"
            lb9.Text = "40"
            lb9.BackColor = Color.Aqua
            lb9.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "17-" Then
            lbTel9.Text = "18"
            lb17.Text = "20"
            lb17.BackColor = Color.Aqua
            lb17.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "25-" Then
            ' Past step 20, lbTel9 writes to the label numbered 20 lower, so step 25 fills lb5 and
            ' step 39 below fills lb19, overwriting what those labels held.
            lbTel9.Text = "26"
            lb5.Text = "30"
            lb5.BackColor = Color.Aqua
            lb5.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "27-" Then
            lbTel9.Text = "28"
            lb7.Text = "20"
            lb7.BackColor = Color.Aqua
            lb7.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "29-" Then
            lbTel9.Text = "30"
            lb9.Text = "30"
            lb9.BackColor = Color.Aqua
            lb9.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "30-" Then
            lbTel9.Text = "31"
            lb10.Text = "20"
            lb10.BackColor = Color.Aqua
            lb10.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "39-" Then
            lbTel9.Text = "40"
            lb19.Text = "40"
            lb19.BackColor = Color.Aqua
            lb19.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        Else
            ' A wrong digit leaves every counter and label as it was, so the same step can be
            ' tried again.
            fout1.Visible = True
            foutx.Visible = True
            Exit Sub
        End If
        ' aan being visible is the sound-on switch. This runs after every click that one of the
        ' branches above accepted.
        If aan.Visible = True Then
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed4.wav"
        End If

    End Sub

    ''' <summary>
    ''' Handles the digit 1, either as a whole answer for the 1 x row or as the first digit of a
    ''' two-digit answer.
    ''' </summary>
    Private Sub Klik1_Click(sender As Object, e As EventArgs) Handles Klik1.Click
        ' Whole-answer steps advance the counter to the next number straight away, e.g. "9"
        ' becomes "10".
        If lbTel1.Text = "9" Then
            ' For lbTel1, lbTel4 and lbTel7, step 9 is 1 x n, whose answer has one digit, so a
            ' single click completes it and shows goed1.
            lbTel1.Text = "10"
            lb9.Text = "1 x 5 = 5"
            lb9.BackColor = Color.Aqua
            lb9.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "9" Then
            lbTel4.Text = "10"
            lb9.Text = "1 x 6 = 6"
            lb9.BackColor = Color.Aqua
            lb9.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "9" Then
            lbTel7.Text = "10"
            lb9.Text = "1 x 4 = 4"
            lb9.BackColor = Color.Aqua
            lb9.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "2" Then
            ' Here 1 is the first digit of a tens answer: the counter gains a trailing "-" and lb2
            ' shows just 1 until the second digit arrives. Klik0 has no 2- branch, so a 0 clicked
            ' at this point counts as wrong unless another counter matches.
            lbTel2.Text = "2-"
            lb2.Text = "1"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "8" Then
            lbTel2.Text = "8-"
            lb8.Text = "1"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "11" Then
            lbTel2.Text = "11-"
            lb11.Text = "1"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "14" Then
            lbTel2.Text = "14-"
            lb14.Text = "1"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "16" Then
            lbTel2.Text = "16-"
            lb16.Text = "1"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "2" Then
            ' lbTel5 takes a first digit 1 at the same steps as lbTel2 (2, 8, 11, 14 and 16), but
            ' it only gets the click when none of the counters tested above match.
            lbTel5.Text = "2-"
            lb2.Text = "1"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "8" Then
            lbTel5.Text = "8-"
            lb8.Text = "1"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "11" Then
            lbTel5.Text = "11-"
            lb11.Text = "1"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "14" Then
            lbTel5.Text = "14-"
            lb14.Text = "1"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "16" Then
            lbTel5.Text = "16-"
            lb16.Text = "1"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "2" Then
            ' lbTel8 uses steps 7 and 12 where lbTel5 uses 8 and 11. Klik0's lbTel8 branches
            ' complete only 5- and 18-, not 7- or 12-.
            lbTel8.Text = "2-"
            lb2.Text = "1"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "7" Then
            lbTel8.Text = "7-"
            lb7.Text = "1"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "12" Then
            lbTel8.Text = "12-"
            lb12.Text = "1"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "14" Then
            lbTel8.Text = "14-"
            lb14.Text = "1"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "16" Then
            lbTel8.Text = "16-"
            lb16.Text = "1"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "1" Then
            lbTel9.Text = "1-"
            lb1.Text = "1"
            goed1.Visible = True
        ElseIf lbTel9.Text = "2" Then
            lbTel9.Text = "2-"
            lb2.Text = "1"
            goed1.Visible = True
        ElseIf lbTel9.Text = "6" Then
            lbTel9.Text = "6-"
            lb6.Text = "1"
            goed1.Visible = True
        ElseIf lbTel9.Text = "10" Then
            lbTel9.Text = "10-"
            lb10.Text = "1"
            goed1.Visible = True
        ElseIf lbTel9.Text = "18" Then
            lbTel9.Text = "18-"
            lb18.Text = "1"
            goed1.Visible = True
        ElseIf lbTel9.Text = "21" Then
            ' Steps 21, 23 and 28 write their first digit into lb1, lb3 and lb8, following the
            ' same 20-lower label rule as in Klik0.
            lbTel9.Text = "21-"
            lb1.Text = "1"
            goed1.Visible = True
        ElseIf lbTel9.Text = "23" Then
            lbTel9.Text = "23-"
            lb3.Text = "1"
            goed1.Visible = True
        ElseIf lbTel9.Text = "28" Then
            lbTel9.Text = "28-"
            lb8.Text = "1"
            goed1.Visible = True
        Else
            ' A counter already ending in "-" matches no branch here, so a 1 given as a second
            ' digit counts as wrong unless another counter matches.
            fout1.Visible = True
            foutx.Visible = True
            Exit Sub
        End If

        ' Sound is requested for accepted clicks whenever aan is visible; a wrong click leaves the
        ' Sub first.
        If aan.Visible = True Then
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed4.wav"
        End If
    End Sub
End Class
