' Declares the counter and answer labels of the multiplication-table form and handles answer
' buttons 0 and 1. Each exercise keeps its step in one lbTel label as text, and that step picks
' the answer label lb1–lb20 to fill. A click walks an ElseIf chain over the counters: the first
' counter holding a value listed for this digit is advanced, its label is filled and the right
' pictures appear. A two-digit answer can take its two digits from different digit handlers. When
' nothing matches, the error pictures show and the handler returns before the sound.
Imports System.Data.SqlServerCe
Partial Public Class maaltafels_1_2_9
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The lbTel labels hold the exercise state. The click handlers read and write their Text, and
    ''' a trailing "-" marks a two-digit answer whose first digit has been entered but whose second
    ''' digit has not.
    ''' </summary>
    Friend WithEvents lbTel8 As System.Windows.Forms.Label
    ''' <summary>
    ''' In Klik1, lbTel9 steps "25" and "28" write the digit 1 into lb5 and lb8. Step "39-"
    ''' completes lb19 with 81 and leaves "40", which the next 1 takes as the first digit of lb20.
    ''' </summary>
    Friend WithEvents lbTel9 As System.Windows.Forms.Label
    Friend WithEvents lbTel5 As System.Windows.Forms.Label
    Friend WithEvents lbTel7 As System.Windows.Forms.Label
    Friend WithEvents lbTel4 As System.Windows.Forms.Label
    ''' <summary>
    ''' In lbTel1's exercise a single click completes each step and the step number names the label,
    ''' e.g. "7" fills lb7 and "9" fills lb9. Each of these labels gets the whole equation text.
    ''' </summary>
    Friend WithEvents lbTel1 As System.Windows.Forms.Label
    Friend WithEvents lbTel2 As System.Windows.Forms.Label
    ''' <summary>
    ''' All exercises share lb1–lb20. Which label a click writes depends on the counter's step
    ''' value, not on the exercise.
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
    Friend WithEvents lb15 As System.Windows.Forms.Label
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
    ''' Only the first matching branch of this ElseIf chain runs, so one click advances at most one
    ''' step. The counters are tested in order: lbTel1, then lbTel2, lbTel4, lbTel7, lbTel9. Any
    ''' counter value not listed here counts as a wrong answer and shows the cross.
    ''' </summary>
    Private Sub Klik0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik0.Click

        ' A single click on this state completes the whole step. The full equation goes into the
        ' label, and the counter moves from 7 to 8.
        If lbTel1.Text = "7" Then
            lbTel1.Text = "8"
            lb7.Text = "0 x 2 = 0"
            lb7.BackColor = Color.Aqua
            lb7.ForeColor = Color.Red

            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "20" Then
            ' The same exercise asks both orders of a product: step "7" wrote "0 x 2" in lb7, and
            ' step "20" writes "2 x 0" in lb20.
            lbTel1.Text = "21"
            lb20.Text = "2 x 0 = 0"
            lb20.BackColor = Color.Aqua
            lb20.ForeColor = Color.Red

            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "5-" Then
            ' Worked path: at lbTel2 "5" the 1 button wrote "1" in lb5 and set "5-". This 0 now
            ' writes "10" over it, and the counter becomes "6".
            lbTel2.Text = "6"
            lb5.Text = "10"
            lb5.BackColor = Color.Aqua
            lb5.ForeColor = Color.Red

            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "11-" Then
            ' Here the first digit came from the 2 button (lbTel2 "11" → "11-", lb11 "2"), so lb11
            ' ends as "20".
            lbTel2.Text = "12"
            lb11.Text = "20"
            lb11.BackColor = Color.Aqua
            lb11.ForeColor = Color.Red

            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "18-" Then
            lbTel2.Text = "19"
            lb18.Text = "10"
            lb18.BackColor = Color.Aqua
            lb18.ForeColor = Color.Red

            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "7" Then
            ' lbTel4 and lbTel7 repeat lbTel1's two steps for the tables of 3 and 9. They are
            ' reached only when lbTel1 and lbTel2 hold no listed value.
            lbTel4.Text = "8"
            lb7.Text = "0 x 3 = 0"
            lb7.BackColor = Color.Aqua
            lb7.ForeColor = Color.Red

            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "20" Then
            lbTel4.Text = "21"
            lb20.Text = "3 x 0 = 0"
            lb20.BackColor = Color.Aqua
            lb20.ForeColor = Color.Red

            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel7.Text = "7" Then
            lbTel7.Text = "8"
            lb7.Text = "0 x 9 = 0"
            lb7.BackColor = Color.Aqua
            lb7.ForeColor = Color.Red

            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel7.Text = "20" Then
            lbTel7.Text = "21"
            lb20.Text = "9 x 0 = 0"
            lb20.BackColor = Color.Aqua
            lb20.ForeColor = Color.Red

            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "20-" Then
            ' "20-" completes lb20 after the 1 button wrote its first digit. "38-" below lands in
            ' lb18 through the label reuse past step 20.
            lbTel9.Text = "21"
            lb20.Text = "10"
            lb20.BackColor = Color.Aqua
            lb20.ForeColor = Color.Red

            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "38-" Then
            lbTel9.Text = "39"
            lb18.Text = "10"
            lb18.BackColor = Color.Aqua
            lb18.ForeColor = Color.Red

            goed2.Visible = True
            goedx.Visible = True
        Else
            ' The goed pictures from an earlier right click are not hidden here, because this
            ' handler only ever sets Visible to True.
            fout1.Visible = True
            foutx.Visible = True
            Exit Sub
        End If

        ' This runs after a right branch only; the wrong-answer branch leaves before it.
        If aan.Visible = True Then
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed4.wav"
        End If

    End Sub

    ''' <summary>
    ''' The digit 1 plays two roles. On a plain counter value it is the first digit of a two-digit
    ''' answer. On a value ending in "-" it is the second digit that completes the answer.
    ''' </summary>
    Private Sub Klik1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik1.Click
        ' lbTel1 "9" is the only lbTel1 step this handler takes, and it gives lb9 "1 x 2 = 2".
        If lbTel1.Text = "9" Then
            lbTel1.Text = "10"
            lb9.Text = "1 x 2 = 2"
            lb9.BackColor = Color.Aqua
            lb9.ForeColor = Color.Red

            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "1" Then
            ' For lbTel2 a 1 is always a first digit here. E.g. "3" → "3-" with lb3 "1"; the 2
            ' button's "3-" branch then sets the counter to "4" and lb3 to "12".
            lbTel2.Text = "1-"
            lb1.Text = "1"
            goed1.Visible = True
        ElseIf lbTel2.Text = "3" Then
            lbTel2.Text = "3-"
            lb3.Text = "1"
            goed1.Visible = True

        ElseIf lbTel2.Text = "4" Then
            lbTel2.Text = "4-"
            lb4.Text = "1"
            goed1.Visible = True

        ElseIf lbTel2.Text = "5" Then
            lbTel2.Text = "5-"
            lb5.Text = "1"
            goed1.Visible = True

        ElseIf lbTel2.Text = "6" Then
            lbTel2.Text = "6-"
            lb6.Text = "1"
            goed1.Visible = True

        ElseIf lbTel2.Text = "9" Then
            ' Five counters expect "9" in this handler: lbTel1, lbTel2, lbTel4, lbTel7 and lbTel9.
            ' Only the first of them in this order that holds "9" is advanced.
            lbTel2.Text = "9-"
            lb9.Text = "1"
            goed1.Visible = True

        ElseIf lbTel2.Text = "10" Then
            lbTel2.Text = "10-"
            lb10.Text = "1"
            goed1.Visible = True

        ElseIf lbTel2.Text = "13" Then
            lbTel2.Text = "13-"
            lb13.Text = "1"
            goed1.Visible = True

        ElseIf lbTel2.Text = "15" Then
            lbTel2.Text = "15-"
            lb15.Text = "1"
            goed1.Visible = True

        ElseIf lbTel2.Text = "17" Then
            lbTel2.Text = "17-"
            lb17.Text = "1"
            goed1.Visible = True

        ElseIf lbTel2.Text = "18" Then
            lbTel2.Text = "18-"
            lb18.Text = "1"
            goed1.Visible = True

        ElseIf lbTel2.Text = "19" Then
            lbTel2.Text = "19-"
            lb19.Text = "1"
            goed1.Visible = True

        ElseIf lbTel2.Text = "20" Then
            lbTel2.Text = "20-"
            lb20.Text = "1"
            goed1.Visible = True

        ElseIf lbTel4.Text = "9" Then
            lbTel4.Text = "10"
            lb9.Text = "1 x 3 = 3"
            lb9.BackColor = Color.Aqua
            lb9.ForeColor = Color.Red

            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "3" Then
            ' lbTel5 uses the 1 as a first digit (steps "3", "5", "7", "12", "16", "18", "20") and
            ' as the second digit of 21 (steps "1-", "10-", "15-", "17-").
            lbTel5.Text = "3-"
            lb3.Text = "1"
            goed1.Visible = True

        ElseIf lbTel5.Text = "5" Then
            lbTel5.Text = "5-"
            lb5.Text = "1"
            goed1.Visible = True

        ElseIf lbTel5.Text = "7" Then
            lbTel5.Text = "7-"
            lb7.Text = "1"
            goed1.Visible = True

        ElseIf lbTel5.Text = "12" Then
            lbTel5.Text = "12-"
            lb12.Text = "1"
            goed1.Visible = True

        ElseIf lbTel5.Text = "16" Then
            lbTel5.Text = "16-"
            lb16.Text = "1"
            goed1.Visible = True

        ElseIf lbTel5.Text = "18" Then
            lbTel5.Text = "18-"
            lb18.Text = "1"
            goed1.Visible = True

        ElseIf lbTel5.Text = "20" Then
            lbTel5.Text = "20-"
            lb20.Text = "1"
            goed1.Visible = True

        ElseIf lbTel5.Text = "1-" Then
            ' Worked path: the 2 button at lbTel5 "1" wrote "2" in lb1 and set "1-". This 1 makes
            ' lb1 "21" and the counter "2".
            lbTel5.Text = "2"
            lb1.Text = "21"
            lb1.BackColor = Color.Aqua
            lb1.ForeColor = Color.Red

            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "10-" Then
            lbTel5.Text = "11"
            lb10.Text = "21"
            lb10.BackColor = Color.Aqua
            lb10.ForeColor = Color.Red

            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "15-" Then
            lbTel5.Text = "16"
            lb15.Text = "21"
            lb15.BackColor = Color.Aqua
            lb15.ForeColor = Color.Red

            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "17-" Then
            lbTel5.Text = "18"
            lb17.Text = "21"
            lb17.BackColor = Color.Aqua
            lb17.ForeColor = Color.Red

            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel7.Text = "9" Then
            lbTel7.Text = "10"
            lb9.Text = "1 x 9 = 9"
            lb9.BackColor = Color.Aqua
            lb9.ForeColor = Color.Red

            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel8.Text = "4-" Then
            ' lbTel8 appears in this handler only with "-" steps, so for that exercise a 1 here is
            ' only ever the second digit, completing 81.
            lbTel8.Text = "5"
            lb4.Text = "81"
            lb4.BackColor = Color.Aqua
            lb4.ForeColor = Color.Red

            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel8.Text = "9-" Then
            lbTel8.Text = "10"
            lb9.Text = "81"
            lb9.BackColor = Color.Aqua
            lb9.ForeColor = Color.Red

            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "1" Then
            ' lbTel9's first-digit steps go past 20: "25", "28", "30", "32", "35", "38" and "40"
            ' write into lb5, lb8, lb10, lb12, lb15, lb18 and lb20.
            lbTel9.Text = "1-"
            lb1.Text = "1"
            goed1.Visible = True

        ElseIf lbTel9.Text = "2" Then
            lbTel9.Text = "2-"
            lb2.Text = "1"
            goed1.Visible = True

        ElseIf lbTel9.Text = "4" Then
            lbTel9.Text = "4-"
            lb4.Text = "1"
            goed1.Visible = True

        ElseIf lbTel9.Text = "7" Then
            lbTel9.Text = "7-"
            lb7.Text = "1"
            goed1.Visible = True

        ElseIf lbTel9.Text = "9" Then
            lbTel9.Text = "9-"
            lb9.Text = "1"
            goed1.Visible = True

        ElseIf lbTel9.Text = "11" Then
            lbTel9.Text = "11-"
            lb11.Text = "1"
            goed1.Visible = True

        ElseIf lbTel9.Text = "16" Then
            lbTel9.Text = "16-"
            lb16.Text = "1"
            goed1.Visible = True

        ElseIf lbTel9.Text = "18" Then
            lbTel9.Text = "18-"
            lb18.Text = "1"
            goed1.Visible = True

        ElseIf lbTel9.Text = "20" Then
            lbTel9.Text = "20-"
            lb20.Text = "1"
            goed1.Visible = True

        ElseIf lbTel9.Text = "25" Then
            lbTel9.Text = "25-"
            lb5.Text = "1"
            goed1.Visible = True

        ElseIf lbTel9.Text = "28" Then
            lbTel9.Text = "28-"
            lb8.Text = "1"
            goed1.Visible = True

        ElseIf lbTel9.Text = "30" Then
            lbTel9.Text = "30-"
            lb10.Text = "1"
            goed1.Visible = True

        ElseIf lbTel9.Text = "32" Then
            lbTel9.Text = "32-"
            lb12.Text = "1"
            goed1.Visible = True

        ElseIf lbTel9.Text = "35" Then
            lbTel9.Text = "35-"
            lb15.Text = "1"
            goed1.Visible = True

        ElseIf lbTel9.Text = "38" Then
            lbTel9.Text = "38-"
            lb18.Text = "1"
            goed1.Visible = True

        ElseIf lbTel9.Text = "40" Then
            lbTel9.Text = "40-"
            lb20.Text = "1"
            goed1.Visible = True

        ElseIf lbTel9.Text = "5-" Then
            lbTel9.Text = "6"
            lb5.Text = "81"
            lb5.BackColor = Color.Aqua
            lb5.ForeColor = Color.Red

            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel9.Text = "14-" Then
            ' The first digit of this 21 came from the 2 button, which turns lbTel9 "14" into
            ' "14-" only when lbTel8 does not also hold "14".
            lbTel9.Text = "15"
            lb14.Text = "21"
            lb14.BackColor = Color.Aqua
            lb14.ForeColor = Color.Red

            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel9.Text = "17-" Then
            lbTel9.Text = "18"
            lb17.Text = "21"
            lb17.BackColor = Color.Aqua
            lb17.ForeColor = Color.Red

            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel9.Text = "39-" Then
            ' Completing lb19 leaves the counter at "40", the step this same handler takes next as
            ' the first digit of lb20.
            lbTel9.Text = "40"
            lb19.Text = "81"
            lb19.BackColor = Color.Aqua
            lb19.ForeColor = Color.Red

            goed2.Visible = True
            goedx.Visible = True
        Else
            fout1.Visible = True
            foutx.Visible = True
            Exit Sub
        End If

        ' The sound is set after a right click only, and only while the aan picture is visible.
        If aan.Visible = True Then
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed4.wav"
        End If
    End Sub

End Class
