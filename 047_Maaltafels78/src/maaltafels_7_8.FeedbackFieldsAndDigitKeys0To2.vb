' Drives a times-table drill for the 7 and 8 tables, and keeps its progress as text in counter
' labels (lbTel1, lbTel2, lbTel6 to lbTel10) rather than in variables. Each digit key handler
' walks one ElseIf chain and compares counters against the steps it expects. On the first match it
' advances that counter, writes the answer into a row label and shows right-feedback pictures;
' with no match it shows the wrong-feedback pictures. A counter ending in "-" marks a half-typed
' two-digit answer, so pressing 2 then 1 builds "21" across Klik2_Click and Klik1_Click.
' Timer3000_Tick hides feedback and writes the next questions, choosing them from lbTel1 and
' lbTel2.
Partial Public Class maaltafels_7_8
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Hint labels; Timer3000_Tick hides all three together with the goed1b to goed3b pictures and
    ''' KlikX.
    ''' </summary>
    Friend WithEvents raad3 As System.Windows.Forms.Label
    Friend WithEvents raad2 As System.Windows.Forms.Label
    Friend WithEvents raad1 As System.Windows.Forms.Label
    ''' <summary>
    ''' goedx is shown whenever a step writes a finished answer, and half-answer steps leave it as
    ''' it is; foutx is shown on any key press that matches no step.
    ''' </summary>
    Friend WithEvents goedx As System.Windows.Forms.PictureBox
    Friend WithEvents foutx As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Enabled from Timer3000_Tick once lbTel1 or lbTel2 reads "100".
    ''' </summary>
    Friend WithEvents Timer1500 As System.Windows.Forms.Timer
    Friend WithEvents KlikX As System.Windows.Forms.Label
    ''' <summary>
    ''' goed1 and goed2 are the per-step right pictures, and which one a branch shows is fixed in
    ''' that branch, not computed; fout1 is shown together with foutx on a wrong key.
    ''' </summary>
    Friend WithEvents goed1 As System.Windows.Forms.PictureBox
    Friend WithEvents goed2 As System.Windows.Forms.PictureBox
    Friend WithEvents fout1 As System.Windows.Forms.PictureBox
    Friend WithEvents goed1b As System.Windows.Forms.PictureBox
    Friend WithEvents goed2b As System.Windows.Forms.PictureBox
    Friend WithEvents goed3b As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Question labels of the 7/8 column; Timer3000_Tick writes "n x 7" into one when lbTel1
    ''' selects its row and "n x 8" when lbTel2 does.
    ''' </summary>
    Friend WithEvents lb4a As System.Windows.Forms.Label
    Friend WithEvents lb3a As System.Windows.Forms.Label
    Friend WithEvents lb6a As System.Windows.Forms.Label
    Friend WithEvents lb5a As System.Windows.Forms.Label
    Friend WithEvents lb10a As System.Windows.Forms.Label
    Friend WithEvents lb9a As System.Windows.Forms.Label
    Friend WithEvents lb8a As System.Windows.Forms.Label
    Friend WithEvents lb7a As System.Windows.Forms.Label
    Friend WithEvents lb2a As System.Windows.Forms.Label
    ''' <summary>
    ''' Media player control; setting its URL in Klik1_Click or Klik2_Click plays the right-answer
    ''' sound.
    ''' </summary>
    Friend WithEvents audio As AxWMPLib.AxWindowsMediaPlayer
    ''' <summary>
    ''' Step counters kept as label text. Comparisons are exact string matches, so "5" and "5-" are
    ''' distinct states, and a value no chain lists, such as "100", selects no branch.
    ''' </summary>
    Friend WithEvents lbTel10 As System.Windows.Forms.Label
    Friend WithEvents lbTel8 As System.Windows.Forms.Label
    Friend WithEvents lbTel9 As System.Windows.Forms.Label
    Friend WithEvents lbTel6 As System.Windows.Forms.Label
    Friend WithEvents lbTel7 As System.Windows.Forms.Label
    Friend WithEvents lbTel1 As System.Windows.Forms.Label
    Friend WithEvents lbTel2 As System.Windows.Forms.Label

    ''' <summary>
    ''' Works as a one-shot delay: it switches itself off first, so it runs once per start. It then
    ''' hides the hint feedback and uses lbTel1 and lbTel2 as row numbers to pick the new question
    ''' texts.
    ''' </summary>
    Private Sub Timer3000_Tick(sender As Object, e As EventArgs) Handles Timer3000.Tick
        Timer3000.Enabled = False

        ' The non-short-circuit Or reads both labels, and "100" on either counter hands over to
        ' Timer1500. The rest of the method still runs, but "100" matches no row below.
        If lbTel1.Text = "100" Or lbTel2.Text = "100" Then Timer1500.Enabled = True

        goed1b.Visible = False
        goed2b.Visible = False
        goed3b.Visible = False
        raad1.Visible = False
        raad2.Visible = False
        raad3.Visible = False
        KlikX.Visible = False

        ' Tafels van 7
        If lbTel1.Text = "2" Then
            lb2a.Text = "4 x 7"
        ElseIf lbTel1.Text = "3" Then
            lb3a.Text = "8 x 7"
        ElseIf lbTel1.Text = "4" Then
            lb4a.Text = "0 x 7"
        ElseIf lbTel1.Text = "5" Then
            lb5a.Text = "3 x 7"
        ElseIf lbTel1.Text = "6" Then
            lb6a.Text = "9 x 7"
        ElseIf lbTel1.Text = "7" Then
            lb7a.Text = "6 x 7"
        ElseIf lbTel1.Text = "8" Then
            lb8a.Text = "1 x 7"
        ElseIf lbTel1.Text = "9" Then
            lb9a.Text = "10 x 7"
        ElseIf lbTel1.Text = "10" Then
            lb10a.Text = "5 x 7"
        End If

        ' This second lbTel1 chain covers rows 2 to 20 in the plain lb labels, while the chain
        ' above reaches only rows 2 to 10 of the "a" column. Example: lbTel1 = "5" writes "3 x 7"
        ' to lb5a and "3 x 2" to lb5, while lbTel1 = "15" writes only lb15 = "2 x 7".
        If lbTel1.Text = "2" Then
            lb2.Text = "6 x 2"
        ElseIf lbTel1.Text = "3" Then
            lb3.Text = "2 x 2"
        ElseIf lbTel1.Text = "4" Then
            lb4.Text = "7 x 2"
        ElseIf lbTel1.Text = "5" Then
            lb5.Text = "3 x 2"
        ElseIf lbTel1.Text = "6" Then
            lb6.Text = "8 x 2"
        ElseIf lbTel1.Text = "7" Then
            lb7.Text = "0 x 2"
        ElseIf lbTel1.Text = "8" Then
            lb8.Text = "5 x 2"
        ElseIf lbTel1.Text = "9" Then
            lb9.Text = "1 x 2"
        ElseIf lbTel1.Text = "10" Then
            lb10.Text = "4 x 2"

        ElseIf lbTel1.Text = "11" Then
            lb11.Text = "10 x 2"
        ElseIf lbTel1.Text = "12" Then
            lb12.Text = "2 x 6"
        ElseIf lbTel1.Text = "13" Then
            lb13.Text = "2 x 9"
        ElseIf lbTel1.Text = "14" Then
            lb14.Text = "2 x 3"
        ElseIf lbTel1.Text = "15" Then
            lb15.Text = "2 x 7"
        ElseIf lbTel1.Text = "16" Then
            lb16.Text = "2 x 4"

        ElseIf lbTel1.Text = "17" Then
            lb17.Text = "2 x 8"
        ElseIf lbTel1.Text = "18" Then
            lb18.Text = "2 x 5"
        ElseIf lbTel1.Text = "19" Then
            lb19.Text = "2 x 10"
        ElseIf lbTel1.Text = "20" Then
            lb20.Text = "2 x 0"
        End If


        ' The lbTel2 chains run after the lbTel1 ones and write the same labels, so when both
        ' counters hold a row number, the lbTel2 texts win. Example: lbTel1 = "3" and lbTel2 = "3"
        ' leave lb3a = "7 x 8" and lb3 = "6 x 2".
        If lbTel2.Text = "2" Then
            lb2a.Text = "4 x 8"
        ElseIf lbTel2.Text = "3" Then
            lb3a.Text = "7 x 8"
        ElseIf lbTel2.Text = "4" Then
            lb4a.Text = "0 x 8"
        ElseIf lbTel2.Text = "5" Then
            lb5a.Text = "3 x 8"
        ElseIf lbTel2.Text = "6" Then
            lb6a.Text = "9 x 8"
        ElseIf lbTel2.Text = "7" Then
            lb7a.Text = "6 x 8"
        ElseIf lbTel2.Text = "8" Then
            lb8a.Text = "1 x 8"
        ElseIf lbTel2.Text = "9" Then
            lb9a.Text = "10 x 8"
        ElseIf lbTel2.Text = "10" Then
            lb10a.Text = "5 x 8"
        End If

        ' Same row-number mapping as the lbTel1 chain, with a different question for each row.
        If lbTel2.Text = "2" Then
            lb2.Text = "3 x 2"
        ElseIf lbTel2.Text = "3" Then
            lb3.Text = "6 x 2"
        ElseIf lbTel2.Text = "4" Then
            lb4.Text = "9 x 2"
        ElseIf lbTel2.Text = "5" Then
            lb5.Text = "5 x 2"
        ElseIf lbTel2.Text = "6" Then
            lb6.Text = "2 x 8"
        ElseIf lbTel2.Text = "7" Then
            lb7.Text = "2 x 4"
        ElseIf lbTel2.Text = "8" Then
            lb8.Text = "2 x 2"
        ElseIf lbTel2.Text = "9" Then
            lb9.Text = "2 x 9"
        ElseIf lbTel2.Text = "10" Then
            lb10.Text = "2 x 7"

        ElseIf lbTel2.Text = "11" Then
            lb11.Text = "2 x 10"
        ElseIf lbTel2.Text = "12" Then
            lb12.Text = "4 x 2"
        ElseIf lbTel2.Text = "13" Then
            lb13.Text = "8 x 2"
        ElseIf lbTel2.Text = "14" Then
            lb14.Text = "3 x 2"
        ElseIf lbTel2.Text = "15" Then
            lb15.Text = "7 x 2"
        ElseIf lbTel2.Text = "16" Then
            lb16.Text = "2 x 3"

        ElseIf lbTel2.Text = "17" Then
            lb17.Text = "2 x 7"
        ElseIf lbTel2.Text = "18" Then
            lb18.Text = "2 x 5"
        ElseIf lbTel2.Text = "19" Then
            lb19.Text = "2 x 9"
        ElseIf lbTel2.Text = "20" Then
            lb20.Text = "2 x 6"
        End If

    End Sub

    ''' <summary>
    ''' Key 0. Branch order matters: lbTel6 is tested first, then lbTel7, lbTel8, lbTel9 and
    ''' lbTel10, and only the first match runs. A counter later in the chain therefore advances only
    ''' when no earlier counter sits on one of its listed steps. Unlike the 1 and 2 keys, this
    ''' handler has no early exit and sets no sound.
    ''' </summary>
    Private Sub Klik0_Click(sender As Object, e As EventArgs) Handles Klik0.Click


        'TEKEN WEG - 0 x 7 = 0
        If lbTel6.Text = "7" Then
            ' Full-sum step: the counter moves to the next row, and the whole sum replaces the
            ' question in lb7, marked in Aqua and Red.
            lbTel6.Text = "8"
            lb7.Text = "0 x 7 = 0"
            lb7.BackColor = Color.Aqua
            lb7.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True

            'TEKEN WEG - 7 x 0 = 0
        ElseIf lbTel6.Text = "20" Then
            ' "100" is the value several counters reach after their last row. No branch in these
            ' handlers tests it, so later presses skip this counter and go on to the others or to
            ' the wrong branch.
            lbTel6.Text = "100"
            lb20.Text = "7 x 0 = 0"
            lb20.BackColor = Color.Aqua
            lb20.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True


            'toevoegen 0 AAN (x)
        ElseIf lbTel7.Text = "14-" Then
            ' Completes a two-digit answer from its "-" half state: "14-" becomes "15" and lb14 is
            ' overwritten with the full "70".
            lbTel7.Text = "15"
            lb14.Text = "70"
            lb14.BackColor = Color.Aqua
            lb14.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel7.Text = "19" Then
            lbTel7.Text = "20"
            lb19.Text = "0"
            lb19.BackColor = Color.Aqua
            lb19.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel7.Text = "20-" Then
            lbTel7.Text = "100"
            lb20.Text = "70"
            lb20.BackColor = Color.Aqua
            lb20.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True

            'TEKEN WEG - 0 x 8 = 0
        ElseIf lbTel8.Text = "7" Then
            lbTel8.Text = "8"
            lb7.Text = "0 x 8 = 0"
            lb7.BackColor = Color.Aqua
            lb7.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True

            'TEKEN WEG - 8 x 0 = 0
        ElseIf lbTel8.Text = "20" Then
            lbTel8.Text = "100"
            lb20.Text = "8 x 0 = 0"
            lb20.BackColor = Color.Aqua
            lb20.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True

            'toevoegen 0 AAN (x)
        ElseIf lbTel9.Text = "5-" Then
            lbTel9.Text = "6"
            lb5.Text = "40"
            lb5.BackColor = Color.Aqua
            lb5.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel9.Text = "15-" Then
            lbTel9.Text = "16"
            lb15.Text = "40"
            lb15.BackColor = Color.Aqua
            lb15.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel10.Text = "13-" Then
            lbTel10.Text = "14"
            lb13.Text = "40"
            lb13.BackColor = Color.Aqua
            lb13.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel10.Text = "30-" Then
            ' For lbTel10, values above 20 address row label lb(value minus 20): "30-" writes lb10
            ' here, just as "35" writes lb15 in Klik2_Click.
            lbTel10.Text = "31"
            lb10.Text = "40"
            lb10.BackColor = Color.Aqua
            lb10.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True

        Else
            ' No step matched, so only the wrong pictures appear and no counter changes; the same
            ' counter state can be tried again with another key.
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Key 1. It uses the same first-match chain over the counters as Klik0_Click. Besides full
    ''' sums it handles both halves of two-digit answers: a plain counter value moves to its "-"
    ''' state and shows the first digit, and a "-" value moves to the next row and writes the whole
    ''' answer.
    ''' </summary>
    Private Sub Klik1_Click(sender As Object, e As EventArgs) Handles Klik1.Click
        'TEKEN WEG - 1 x 7 = 7
        If lbTel6.Text = "9" Then
            lbTel6.Text = "10"
            lb9.Text = "1 x 7 = 7"
            lb9.BackColor = Color.Aqua
            lb9.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True

            'HELPER TEKEN WEG - 1 x TOEVOEGEN (en 0 x (uitkomst staat al verborgen in eerste kolom naast rekensom)
        ElseIf lbTel7.Text = "2" Then
            ' Half-answer step: the counter gets a "-" suffix, lb2 shows only the digit typed so
            ' far, and only goed1 appears, with no recolouring. Only a branch that tests "2-" can
            ' move this counter on.
            lbTel7.Text = "2-"
            lb2.Text = "1"
            goed1.Visible = True

        ElseIf lbTel7.Text = "8" Then
            lbTel7.Text = "8-"
            lb8.Text = "1"
            goed1.Visible = True

        ElseIf lbTel7.Text = "11-" Then
            ' Finishes a 2-then-1 entry: after Klik2_Click has turned lbTel7 "11" into "11-" and
            ' shown "2" in lb11, this step writes "21" and moves on to row 12.
            lbTel7.Text = "12"
            lb11.Text = "21"
            lb11.BackColor = Color.Aqua
            lb11.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel7.Text = "15-" Then
            lbTel7.Text = "16"
            lb15.Text = "21"
            lb15.BackColor = Color.Aqua
            lb15.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True

            'TEKEN WEG - 1 x 8 = 8
        ElseIf lbTel8.Text = "9" Then
            lbTel8.Text = "10"
            lb9.Text = "1 x 8 = 8"
            lb9.BackColor = Color.Aqua
            lb9.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True

            'HELPER TEKEN WEG - 1 x TOEVOEGEN (en 0 x (uitkomst staat al verborgen in eerste kolom naast rekensom)
        ElseIf lbTel10.Text = "1" Then
            ' lbTel10 is the only counter in these handlers that addresses lb1, here at "1" and
            ' later at "21-".
            lbTel10.Text = "1-"
            lb1.Text = "1"
            goed1.Visible = True

        ElseIf lbTel10.Text = "3" Then
            lbTel10.Text = "3-"
            lb3.Text = "1"
            goed1.Visible = True

        ElseIf lbTel10.Text = "9" Then
            lbTel10.Text = "9-"
            lb9.Text = "1"
            goed1.Visible = True

        ElseIf lbTel10.Text = "12" Then
            lbTel10.Text = "12-"
            lb12.Text = "1"
            goed1.Visible = True

        ElseIf lbTel10.Text = "8-" Then
            ' Finishes 2-then-1 for lbTel10: Klik2_Click turns "8" into "8-" with lb8 = "2", and
            ' this step writes "21" and moves the counter to "9".
            lbTel10.Text = "9"
            lb8.Text = "21"
            lb8.BackColor = Color.Aqua
            lb8.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel10.Text = "20-" Then
            lbTel10.Text = "21"
            lb20.Text = "21"
            lb20.BackColor = Color.Aqua
            lb20.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True

        Else
            ' No step matched; every counter keeps its value.
            fout1.Visible = True
            foutx.Visible = True
            Exit Sub

        End If

        ' Sound plays only while the aan picture is visible, and only after a right press; a
        ' wrong press leaves before it. With the player's default autoStart,
        ' assigning URL starts playback at once.
        If aan.Visible Then
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed4.wav"
        End If
    End Sub

    ''' <summary>
    ''' Key 2, with the largest chain. It covers full sums of 2 x 7 and 2 x 8 in both orders, first
    ''' digits of answers starting with 2, and second digits that finish answers ending in 2 (32,
    ''' 42, 72). Only the first matching counter branch runs.
    ''' </summary>
    Private Sub Klik2_Click(sender As Object, e As EventArgs) Handles Klik2.Click
        'TEKEN WEG - 2 x 7 = 14
        If lbTel6.Text = "3" Then
            lbTel6.Text = "4"
            lb3.Text = "2 x 7 = 14"
            lb3.BackColor = Color.Aqua
            lb3.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "18" Then
            lbTel6.Text = "19"
            ' Row 18 holds the reversed sum, so at lbTel6 "18" the same key writes "7 x 2 = 14"
            ' and shows goed2 instead of goed1.
            lb18.Text = "7 x 2 = 14"
            lb18.BackColor = Color.Aqua
            lb18.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True

            'WEGGETEKEN - 2
        ElseIf lbTel7.Text = "7" Then
            lbTel7.Text = "7-"
            lb7.Text = "2"
            goed1.Visible = True

        ElseIf lbTel7.Text = "11" Then
            lbTel7.Text = "11-"
            lb11.Text = "2"
            goed1.Visible = True

        ElseIf lbTel7.Text = "12" Then
            lbTel7.Text = "12-"
            lb12.Text = "2"
            goed1.Visible = True

        ElseIf lbTel7.Text = "15" Then
            lbTel7.Text = "15-"
            lb15.Text = "2"
            goed1.Visible = True


            'TOEVOEGEN 2 AAN (x)
        ElseIf lbTel7.Text = "3-" Then
            ' Finishes an answer ending in 2 from the "3-" half state: lb3 gets the full "42" and
            ' the counter moves to row 4.
            lbTel7.Text = "4"
            lb3.Text = "42"
            lb3.BackColor = Color.Aqua
            lb3.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel7.Text = "18-" Then
            lbTel7.Text = "19"
            lb18.Text = "42"
            lb18.BackColor = Color.Aqua
            lb18.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True

            'TEKEN WEG - 2 x 8 = 16
        ElseIf lbTel8.Text = "3" Then
            lbTel8.Text = "4"
            lb3.Text = "2 x 8 = 16"
            lb3.BackColor = Color.Aqua
            lb3.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel8.Text = "18" Then
            lbTel8.Text = "19"
            lb18.Text = "8 x 2 = 16"
            lb18.BackColor = Color.Aqua
            lb18.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True

            'HELPER WEGGETEKEN - 2
        ElseIf lbTel9.Text = "2" Then
            ' Helper steps for lbTel9 only show the digit. Unlike the finishing steps, they
            ' neither recolour the row nor show goedx.
            lbTel9.Text = "2-"
            lb2.Text = "2"
            goed1.Visible = True
        ElseIf lbTel9.Text = "6" Then
            lbTel9.Text = "6-"
            lb6.Text = "2"
            goed1.Visible = True
        ElseIf lbTel9.Text = "18" Then
            lbTel9.Text = "18-"
            lb18.Text = "2"
            goed1.Visible = True

            'toevoegen 2 AAN (x)
        ElseIf lbTel9.Text = "4-" Then
            lbTel9.Text = "5"
            lb4.Text = "72"
            lb4.BackColor = Color.Aqua
            lb4.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "8-" Then
            ' Example: lbTel9 "8-" becomes "9", and lb8 is overwritten with "32" in Aqua and Red.
            lbTel9.Text = "9"
            lb8.Text = "32"
            lb8.BackColor = Color.Aqua
            lb8.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel9.Text = "9-" Then
            lbTel9.Text = "10"
            lb9.Text = "72"
            lb9.BackColor = Color.Aqua
            lb9.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel9.Text = "12-" Then
            lbTel9.Text = "13"
            lb12.Text = "32"
            lb12.BackColor = Color.Aqua
            lb12.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "14-" Then
            lbTel9.Text = "15"
            lb14.Text = "72"
            lb14.BackColor = Color.Aqua
            lb14.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "19-" Then
            lbTel9.Text = "20"
            lb19.Text = "32"
            lb19.BackColor = Color.Aqua
            lb19.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True

            'HELPER WEGGETEKEN - 2
        ElseIf lbTel10.Text = "8" Then
            lbTel10.Text = "8-"
            lb8.Text = "2"
            goed1.Visible = True
        ElseIf lbTel10.Text = "11" Then
            lbTel10.Text = "11-"
            lb11.Text = "2"
            goed1.Visible = True
        ElseIf lbTel10.Text = "20" Then
            lbTel10.Text = "20-"
            lb20.Text = "2"
            goed1.Visible = True
        ElseIf lbTel10.Text = "24" Then
            ' Counter values above 20 map to row value minus 20: "24" writes lb4, "26" writes lb6
            ' and "35" writes lb15.
            lbTel10.Text = "24-"
            lb4.Text = "2"
            goed1.Visible = True
        ElseIf lbTel10.Text = "26" Then
            lbTel10.Text = "26-"
            lb6.Text = "2"
            goed1.Visible = True
        ElseIf lbTel10.Text = "35" Then
            lbTel10.Text = "35-"
            lb15.Text = "2"
            goed1.Visible = True

            'toevoegen 2 AAN (x)
        ElseIf lbTel10.Text = "4-" Then
            lbTel10.Text = "5"
            lb4.Text = "32"
            lb4.BackColor = Color.Aqua
            lb4.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel10.Text = "5-" Then
            lbTel10.Text = "6"
            lb5.Text = "42"
            lb5.BackColor = Color.Aqua
            lb5.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel10.Text = "21-" Then
            lbTel10.Text = "22"
            ' "21-" is the row-1 case of that offset and writes "72" into lb1.
            lb1.Text = "72"
            lb1.BackColor = Color.Aqua
            lb1.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel10.Text = "31-" Then
            lbTel10.Text = "32"
            lb11.Text = "72"
            lb11.BackColor = Color.Aqua
            lb11.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel10.Text = "32-" Then
            lbTel10.Text = "33"
            lb12.Text = "42"
            lb12.BackColor = Color.Aqua
            lb12.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel10.Text = "34-" Then
            lbTel10.Text = "35"
            lb14.Text = "42"
            lb14.BackColor = Color.Aqua
            lb14.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel10.Text = "40-" Then
            ' Last lbTel10 step: "40-" maps to lb20, and the counter moves to "100", which no
            ' branch in these handlers tests.
            lbTel10.Text = "100"
            lb20.Text = "32"
            lb20.BackColor = Color.Aqua
            lb20.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        Else
            fout1.Visible = True
            foutx.Visible = True
            Exit Sub
        End If
        ' Reached only through a matching branch, because the Else above leaves the method first.
        If aan.Visible Then
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed4.wav"
        End If
    End Sub

End Class
