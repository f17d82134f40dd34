' Holds the controls of a sums drill and the handlers that step through it by comparing label
' text. Sixteen answer labels each move lbTel1 or lbTel6 on by one step when clicked at a step
' whose answer they carry, showing a check mark and goedx; any other click shows crosses and
' leaves the counter as it was. When Timer3000 ticks, it reads both counters, clears the ten sum
' rows at "11-" or "22", writes the sum for the current step into its row and hides one check
' mark. Klik1 steps lbTel3 and lbTel4 in the same way, writing the digit "1" into a field, and
' Timer1500 reacts to the marks it shows.
Partial Public Class TEplusT
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Progress is kept as label text: lbTel1 and lbTel6 hold the steps of two series of sums, and
    ''' lbTel3 and lbTel4 are read by Klik1_Click. All step tests compare text, so a value only
    ''' matches its exact string.
    ''' </summary>
    Friend WithEvents goedx As System.Windows.Forms.PictureBox
    Friend WithEvents foutx As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' lb1 to lb16 are the answer choices. The tick handler sets their texts at lbTel6 step "11-",
    ''' and each label's click handler lists the counter steps at which that label is the right
    ''' answer.
    ''' </summary>
    Friend WithEvents lb16 As System.Windows.Forms.Label
    Friend WithEvents lb7 As System.Windows.Forms.Label
    Friend WithEvents lb14 As System.Windows.Forms.Label
    Friend WithEvents lb6 As System.Windows.Forms.Label
    Friend WithEvents lb8 As System.Windows.Forms.Label
    Friend WithEvents lb9 As System.Windows.Forms.Label
    Friend WithEvents lb15 As System.Windows.Forms.Label
    Friend WithEvents lb2 As System.Windows.Forms.Label
    Friend WithEvents lb10 As System.Windows.Forms.Label
    Friend WithEvents lb11 As System.Windows.Forms.Label
    Friend WithEvents lb3 As System.Windows.Forms.Label
    Friend WithEvents lb4 As System.Windows.Forms.Label
    Friend WithEvents lb5 As System.Windows.Forms.Label
    Friend WithEvents lb12 As System.Windows.Forms.Label
    Friend WithEvents lb13 As System.Windows.Forms.Label
    Friend WithEvents lb1 As System.Windows.Forms.Label
    ''' <summary>
    ''' raad1 and raad2 are hidden by the tick handler together with goed1 and goed2, raad2 also
    ''' with goed3c, and raad3 with goed3.
    ''' </summary>
    Friend WithEvents raad3 As System.Windows.Forms.Label
    Friend WithEvents raad2 As System.Windows.Forms.Label
    Friend WithEvents raad1 As System.Windows.Forms.Label
    Friend WithEvents Timer3000 As System.Windows.Forms.Timer
    ''' <summary>
    ''' The steps tested for lbTel6 are "1" to "10", "11-", "12" to "20", and "100" at the end.
    ''' Timer1500 takes "100" as the end of exercise 6 and shows the evaluation. Steps are compared
    ''' as text, so "11" and "11-" are different steps.
    ''' </summary>
    Friend WithEvents lbTel6 As System.Windows.Forms.Label
    Friend WithEvents lbTel4 As System.Windows.Forms.Label
    ''' <summary>
    ''' The steps tested for lbTel1 are "1" to "10", "11-" and "12" to "20". A right click at "20"
    ''' leaves it at "21".
    ''' </summary>
    Friend WithEvents lbTel1 As System.Windows.Forms.Label
    ''' <summary>
    ''' Klik1 steps lbTel3 and lbTel4, and Timer1500 derives the sum index k = (counter - 1) \ 10
    ''' from their values.
    ''' </summary>
    Friend WithEvents lbTel3 As System.Windows.Forms.Label
    Friend WithEvents fout1 As System.Windows.Forms.PictureBox
    Friend WithEvents goed3 As System.Windows.Forms.PictureBox
    Friend WithEvents goed2 As System.Windows.Forms.PictureBox
    Friend WithEvents goed1 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' The small labels lb1a1 to lb10a3 are hidden all together when either counter reads "11-" or
    ''' "22".
    ''' </summary>
    Friend WithEvents lb10a2 As System.Windows.Forms.Label
    Friend WithEvents lb10a3 As System.Windows.Forms.Label
    Friend WithEvents lb10a1 As System.Windows.Forms.Label
    Friend WithEvents lb9a2 As System.Windows.Forms.Label
    Friend WithEvents lb9a3 As System.Windows.Forms.Label
    Friend WithEvents lb9a1 As System.Windows.Forms.Label
    Friend WithEvents lb8a2 As System.Windows.Forms.Label
    Friend WithEvents lb8a3 As System.Windows.Forms.Label
    Friend WithEvents lb8a1 As System.Windows.Forms.Label
    Friend WithEvents lb7a2 As System.Windows.Forms.Label
    Friend WithEvents lb7a3 As System.Windows.Forms.Label
    Friend WithEvents lb7a1 As System.Windows.Forms.Label
    Friend WithEvents lb6a2 As System.Windows.Forms.Label
    Friend WithEvents lb6a3 As System.Windows.Forms.Label
    Friend WithEvents lb6a1 As System.Windows.Forms.Label
    Friend WithEvents lb5a2 As System.Windows.Forms.Label
    Friend WithEvents lb5a3 As System.Windows.Forms.Label
    Friend WithEvents lb5a1 As System.Windows.Forms.Label
    Friend WithEvents lb4a2 As System.Windows.Forms.Label
    Friend WithEvents lb4a3 As System.Windows.Forms.Label
    Friend WithEvents lb4a1 As System.Windows.Forms.Label
    Friend WithEvents lb3a2 As System.Windows.Forms.Label
    Friend WithEvents lb3a3 As System.Windows.Forms.Label
    Friend WithEvents lb3a1 As System.Windows.Forms.Label
    Friend WithEvents lb2a2 As System.Windows.Forms.Label
    Friend WithEvents lb2a3 As System.Windows.Forms.Label
    Friend WithEvents lb2a1 As System.Windows.Forms.Label
    Friend WithEvents lb1a2 As System.Windows.Forms.Label
    Friend WithEvents lb1a3 As System.Windows.Forms.Label
    Friend WithEvents lb1a1 As System.Windows.Forms.Label
    ''' <summary>
    ''' lb1a to lb10a are the ten sum rows, and each row shows the text of one step's sum.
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
    Friend WithEvents lb1a As System.Windows.Forms.Label
    ''' <summary>
    ''' someen1 and een1 get the digit "1" from Klik1 at lbTel3 steps 62, 66 and 72. Timer1500
    ''' blanks both when it sets up a new lbTel3 sum after goed3a.
    ''' </summary>
    Friend WithEvents someen1 As System.Windows.Forms.Label
    Friend WithEvents een1 As System.Windows.Forms.Label
    ''' <summary>
    ''' Timer1500 reads goed3a and goed3d. When one is visible, it lays out the next lbTel3, lbTel4
    ''' or lbTel5 sum, and then it hides every goed mark of the a to d sets.
    ''' </summary>
    Friend WithEvents goed3a As System.Windows.Forms.PictureBox
    Friend WithEvents goed2a As System.Windows.Forms.PictureBox
    Friend WithEvents fout1a As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' fout1b and fout1c are shown both by a wrong lb16 click and by a wrong Klik1 click.
    ''' </summary>
    Friend WithEvents fout1b As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' T7d, somE3d, E3d and somT1d get "1" from Klik1 at lbTel4 steps 8, 17, 13 and 1.
    ''' </summary>
    Friend WithEvents T7d As System.Windows.Forms.Label
    Friend WithEvents somE3d As System.Windows.Forms.Label
    Friend WithEvents E3d As System.Windows.Forms.Label
    Friend WithEvents fout1d As System.Windows.Forms.PictureBox
    Friend WithEvents goed1d As System.Windows.Forms.PictureBox
    Friend WithEvents goed2d As System.Windows.Forms.PictureBox
    Friend WithEvents somT1d As System.Windows.Forms.Label
    Friend WithEvents fout1c As System.Windows.Forms.PictureBox
    Friend WithEvents goed3c As System.Windows.Forms.PictureBox

    'Timer check vertraging aantal seconden
    Private Sub Timer3000_Tick(sender As Object, e As EventArgs) Handles Timer3000.Tick
        ' Stopping the timer first means each start gives a single tick, so there is one sum
        ' update and one check-mark change per start.
        Timer3000.Enabled = False


        'CheckAntwoorden

        'formules
        If lbTel1.Text = "11-" Or lbTel1.Text = "22" Or lbTel6.Text = "11-" Or lbTel6.Text = "22" Then
            ' This block runs before the sum chains below. At "11-" every row is emptied and row 1
            ' is refilled in the same tick. At "22" no chain writes anything, so all ten rows stay
            ' blank.
            lb1a1.Visible = False
            lb1a2.Visible = False
            lb1a3.Visible = False
            lb2a1.Visible = False
            lb2a2.Visible = False
            lb2a3.Visible = False
            lb3a1.Visible = False
            lb3a2.Visible = False
            lb3a3.Visible = False
            lb4a1.Visible = False
            lb4a2.Visible = False
            lb4a3.Visible = False
            lb5a1.Visible = False
            lb5a2.Visible = False
            lb5a3.Visible = False
            lb6a1.Visible = False
            lb6a2.Visible = False
            lb6a3.Visible = False
            lb7a1.Visible = False
            lb7a2.Visible = False
            lb7a3.Visible = False
            lb8a1.Visible = False
            lb8a2.Visible = False
            lb8a3.Visible = False
            lb9a1.Visible = False
            lb9a2.Visible = False
            lb9a3.Visible = False
            lb10a1.Visible = False
            lb10a2.Visible = False
            lb10a3.Visible = False
            lb1a.Text = ""
            lb2a.Text = ""
            lb3a.Text = ""
            lb4a.Text = ""
            lb5a.Text = ""
            lb6a.Text = ""
            lb7a.Text = ""
            lb8a.Text = ""
            lb9a.Text = ""
            lb10a.Text = ""
        End If

        'tens
        If lbTel1.Text = "2" Then
            ' Steps 2 to 10 write row n (lb2a to lb10a), and steps "11-" to 20 write row n minus
            ' 10, so the second ten sums refill the rows cleared above. Each tick writes only the
            ' current step's row, so earlier rows keep their sums.
            lb2a.Text = "12 + 70"
        ElseIf lbTel1.Text = "3" Then
            ' The lbTel1 sums pad a one-digit addend with extra spaces, as in "21 +   7" beside
            ' "21 + 70". The lbTel6 sums use a single space.
            lb3a.Text = "21 +   7"
        ElseIf lbTel1.Text = "4" Then
            lb4a.Text = "21 + 70"
        ElseIf lbTel1.Text = "5" Then
            lb5a.Text = "34 +   4"
        ElseIf lbTel1.Text = "6" Then
            lb6a.Text = "34 + 40"
        ElseIf lbTel1.Text = "7" Then
            lb7a.Text = "43 +   5"
        ElseIf lbTel1.Text = "8" Then
            lb8a.Text = "43 + 50"
        ElseIf lbTel1.Text = "9" Then
            lb9a.Text = "57 +   2"
        ElseIf lbTel1.Text = "10" Then
            lb10a.Text = "57 + 20"
        ElseIf lbTel1.Text = "11-" Then
            ' For example, at "11-" the clearing block has just emptied every row, so after this
            ' line only row 1 shows a sum, "73 + 20".
            lb1a.Text = "73 + 20"
        ElseIf lbTel1.Text = "12" Then
            lb2a.Text = "73 +   2"
        ElseIf lbTel1.Text = "13" Then
            lb3a.Text = "44 + 50"
        ElseIf lbTel1.Text = "14" Then
            lb4a.Text = "44 +   5"
        ElseIf lbTel1.Text = "15" Then
            lb5a.Text = "78 + 10"
        ElseIf lbTel1.Text = "16" Then
            lb6a.Text = "78 +   1"
        ElseIf lbTel1.Text = "17" Then
            lb7a.Text = "32 + 40"
        ElseIf lbTel1.Text = "18" Then
            lb8a.Text = "32 +   4"
        ElseIf lbTel1.Text = "19" Then
            lb9a.Text = "45 + 40"
        ElseIf lbTel1.Text = "20" Then
            lb10a.Text = "45 +   4"
        End If


        ' Both chains run on every tick. A counter value that matches no branch, such as "1" or
        ' "100", writes nothing.
        If lbTel6.Text = "2" Then
            ' This chain runs after the lbTel1 chain, so if both counters point at the same row in
            ' one tick, the lbTel6 sum is the one that stays. With both counters at "2", lb2a ends
            ' as "76 + 20".
            lb2a.Text = "76 + 20"
        ElseIf lbTel6.Text = "3" Then
            lb3a.Text = "63 + 3"
        ElseIf lbTel6.Text = "4" Then
            lb4a.Text = "63 + 30"
        ElseIf lbTel6.Text = "5" Then
            lb5a.Text = "45 + 4"
        ElseIf lbTel6.Text = "6" Then
            lb6a.Text = "45 + 40"
        ElseIf lbTel6.Text = "7" Then
            lb7a.Text = "32 + 6"
        ElseIf lbTel6.Text = "8" Then
            lb8a.Text = "32 + 60"
        ElseIf lbTel6.Text = "9" Then
            lb9a.Text = "23 + 5"
        ElseIf lbTel6.Text = "10" Then
            lb10a.Text = "23 + 50"
        ElseIf lbTel6.Text = "11-" Then
            ' The sixteen answer labels get their values only here, for the second half of the
            ' lbTel6 sums. Each sum's answer sits on exactly one label. For example, 42 + 3 = 45
            ' is on lb7, whose click moves step "11-" to "12", and 13 + 60 = 73 is on lb12, whose
            ' click ends the series at "100".
            lb1.Text = "13"
            lb2.Text = "19"
            lb3.Text = "22"
            lb4.Text = "25"
            lb5.Text = "37"
            lb6.Text = "39"
            lb7.Text = "45"
            lb8.Text = "46"
            lb9.Text = "51"
            lb10.Text = "68"
            lb11.Text = "72"
            lb12.Text = "73"
            lb13.Text = "74"
            lb14.Text = "75"
            lb15.Text = "91"
            lb16.Text = "92"
            ' Row 1 was emptied earlier in this tick by the clearing block, whose test also
            ' matches "11-".
            lb1a.Text = "42 + 3"
        ElseIf lbTel6.Text = "12" Then
            lb2a.Text = "42 + 30"
        ElseIf lbTel6.Text = "13" Then
            lb3a.Text = "35 + 4"
        ElseIf lbTel6.Text = "14" Then
            lb4a.Text = "35 + 40"
        ElseIf lbTel6.Text = "15" Then
            lb5a.Text = "41 + 5"
        ElseIf lbTel6.Text = "16" Then
            lb6a.Text = "41 + 50"
        ElseIf lbTel6.Text = "17" Then
            lb7a.Text = "72 + 2"
        ElseIf lbTel6.Text = "18" Then
            lb8a.Text = "72 + 20"
        ElseIf lbTel6.Text = "19" Then
            lb9a.Text = "13 + 6"
        ElseIf lbTel6.Text = "20" Then
            lb10a.Text = "13 + 60"
        End If


        'GoedFout

        ' goed
        If goed1.Visible = True Then
            ' Each tick hides only the first visible mark in the order goed1, goed2, goed3c,
            ' goed3. A second visible mark waits for a later tick.
            goed1.Visible = False
            raad1.Visible = False
        ElseIf goed2.Visible = True Then
            goed2.Visible = False
            raad2.Visible = False
        ElseIf goed3c.Visible = True Then
            goed3c.Visible = False
            raad2.Visible = False
        ElseIf goed3.Visible = True And lbTel1.Text <> 0 Or goed3.Visible = True And lbTel6.Text <> 0 Then
            goed3.Visible = False
            raad3.Visible = False
        End If
    End Sub

    'klikken  fout
    Private Sub lb1_Click(sender As Object, e As EventArgs) Handles lb1.Click
        ' No step of either counter has lb1 as its answer, so this click always shows the cross
        ' and never advances.
        fout1.Visible = True
        foutx.Visible = True
    End Sub

    Private Sub lb2_Click(sender As Object, e As EventArgs) Handles lb2.Click
        ' Each answer handler tests lbTel1 before lbTel6, so when both counters match a branch,
        ' only lbTel1 advances. A right click moves the counter one step and shows a check mark,
        ' which the tick handler later hides before writing the sum for the new step.
        If lbTel1.Text = "2" Then
            ' The check mark follows the step in both series. Odd steps, with "11-" counted as 11,
            ' show goed1, and even steps show goed2, so the tick hides the mark with raad1 or
            ' raad2. Step 20 shows goed3 instead.
            lbTel1.Text = "3"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "3" Then
            lbTel1.Text = "4"
            goed1.Visible = True
            goedx.Visible = True

            'tens
        ElseIf lbTel6.Text = "9" Then
            lbTel6.Text = "10"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "19" Then
            ' At step "19" the row shows 13 + 6, and lb2 has held its answer 19 since step "11-".
            lbTel6.Text = "20"
            goed1.Visible = True
            goedx.Visible = True

        Else
            ' Any label that is not the current step's answer ends up here. The counter stays the
            ' same, so the child can try the same sum again.
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    Private Sub lb3_Click(sender As Object, e As EventArgs) Handles lb3.Click
        ' lb3 answers lbTel1 step 18 only, so a click at any other step counts as wrong.
        If lbTel1.Text = "18" Then
            lbTel1.Text = "19"
            goed2.Visible = True
            goedx.Visible = True
        Else
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    Private Sub lb4_Click(sender As Object, e As EventArgs) Handles lb4.Click
        ' The tick handler writes no sum row for step "1". The first right click moves to "2", and
        ' the next tick writes "12 + 70" into row 2.
        If lbTel1.Text = "1" Then
            lbTel1.Text = "2"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "4" Then
            lbTel1.Text = "5"
            goed2.Visible = True
            goedx.Visible = True

            'tens
        ElseIf lbTel6.Text = "7" Then
            lbTel6.Text = "8"
            goed1.Visible = True
            goedx.Visible = True
        Else
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    Private Sub lb5_Click(sender As Object, e As EventArgs) Handles lb5.Click
        ' lb5 answers lbTel1 step 12 only.
        If lbTel1.Text = "12" Then
            lbTel1.Text = "13"
            goed2.Visible = True
            goedx.Visible = True
        Else
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    Private Sub lb6_Click(sender As Object, e As EventArgs) Handles lb6.Click
        If lbTel1.Text = "6" Then
            lbTel1.Text = "7"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "17" Then
            lbTel1.Text = "18"
            goed1.Visible = True
            goedx.Visible = True


            'tens
        ElseIf lbTel6.Text = "5" Then
            lbTel6.Text = "6"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "13" Then
            lbTel6.Text = "14"
            goed1.Visible = True
            goedx.Visible = True
        Else
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    Private Sub lb7_Click(sender As Object, e As EventArgs) Handles lb7.Click
        If lbTel1.Text = "7" Then
            lbTel1.Text = "8"
            goed1.Visible = True
            goedx.Visible = True


            'tens
        ElseIf lbTel6.Text = "11-" Then
            lbTel6.Text = "12"
            goed1.Visible = True
            goedx.Visible = True
        Else
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    Private Sub lb8_Click(sender As Object, e As EventArgs) Handles lb8.Click
        If lbTel1.Text = "5" Then
            lbTel1.Text = "6"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "19" Then
            lbTel1.Text = "20"
            goed1.Visible = True
            goedx.Visible = True


            'tens
        ElseIf lbTel6.Text = "3" Then
            lbTel6.Text = "4"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "15" Then
            ' Step "15" shows 41 + 5 = 46, the value lb8 holds.
            lbTel6.Text = "16"
            goed1.Visible = True
            goedx.Visible = True
        Else
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    Private Sub lb9_Click(sender As Object, e As EventArgs) Handles lb9.Click
        ' lb9 answers steps 13 and 14 one after the other. Because of ElseIf, one click moves only
        ' from "13" to "14", and the "14" branch needs a second click after the next sum is
        ' written.
        If lbTel1.Text = "8" Then
            lbTel1.Text = "9"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "13" Then
            lbTel1.Text = "14"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "14" Then
            lbTel1.Text = "15"
            goed2.Visible = True
            goedx.Visible = True
        Else
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    Private Sub lb10_Click(sender As Object, e As EventArgs) Handles lb10.Click
        If lbTel1.Text = "10" Then
            lbTel1.Text = "11"
            goed2.Visible = True
            goedx.Visible = True

            'tens
        ElseIf lbTel6.Text = "10" Then
            lbTel6.Text = "11"
            goed2.Visible = True
            goedx.Visible = True
        Else
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    Private Sub lb11_Click(sender As Object, e As EventArgs) Handles lb11.Click
        ' Step 20 is the last lbTel1 sum. The tick handler has no branch for "21", so no new sum
        ' is written, and this step shows goed3 instead of goed1 or goed2.
        If lbTel1.Text = "20" Then
            lbTel1.Text = "21"
            goed3.Visible = True
            goedx.Visible = True


            'tens
        ElseIf lbTel6.Text = "1" Then
            ' As in the lbTel1 series, step "1" writes no sum row. A right click here moves to
            ' "2", and the next tick writes that step's sum, "76 + 20".
            lbTel6.Text = "2"
            goed1.Visible = True
            goedx.Visible = True


        ElseIf lbTel6.Text = "12" Then
            ' Step "12" shows 42 + 30 = 72, the value on lb11.
            lbTel6.Text = "13"
            goed2.Visible = True
            goedx.Visible = True
        Else
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    Private Sub lb12_Click(sender As Object, e As EventArgs) Handles lb12.Click
        If lbTel6.Text = "6" Then
            lbTel6.Text = "7"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "20" Then
            ' After the last lbTel6 sum the counter is set to "100", which no branch tests. From
            ' then on, a click on lb12 shows the cross.
            lbTel6.Text = "100"
            goed3.Visible = True
            goedx.Visible = True
        Else
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    Private Sub lb13_Click(sender As Object, e As EventArgs) Handles lb13.Click
        ' Step "17" shows 72 + 2 = 74, the value on lb13.
        If lbTel6.Text = "17" Then
            lbTel6.Text = "18"
            goed1.Visible = True
            goedx.Visible = True
        Else
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    Private Sub lb14_Click(sender As Object, e As EventArgs) Handles lb14.Click
        If lbTel1.Text = "15" Then
            lbTel1.Text = "16"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "8" Then
            lbTel6.Text = "9"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "14" Then
            ' Step "14" shows 35 + 40 = 75, the value on lb14.
            lbTel6.Text = "15"
            goed2.Visible = True
            goedx.Visible = True
        Else
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub


    Private Sub lb15_Click(sender As Object, e As EventArgs) Handles lb15.Click
        If lbTel1.Text = "9" Then
            lbTel1.Text = "10"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "11-" Then
            lbTel1.Text = "12"
            goed1.Visible = True
            goedx.Visible = True

            'tens
        ElseIf lbTel6.Text = "4" Then
            lbTel6.Text = "5"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "16" Then
            ' Step "16" shows 41 + 50 = 91, the value on lb15.
            lbTel6.Text = "17"
            goed2.Visible = True
            goedx.Visible = True
        Else
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    Private Sub lb16_Click(sender As Object, e As EventArgs) Handles lb16.Click
        If lbTel1.Text = "16" Then
            lbTel1.Text = "17"
            goed2.Visible = True
            goedx.Visible = True

            'tens
        ElseIf lbTel6.Text = "2" Then
            lbTel6.Text = "3"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "18" Then
            ' Step "18" shows 72 + 20 = 92, the value on lb16.
            lbTel6.Text = "19"
            goed2.Visible = True
            goedx.Visible = True
        Else
            ' Unlike the other answer labels, a wrong click here shows fout1c and fout1b instead
            ' of fout1, together with foutx.
            fout1c.Visible = True
            fout1b.Visible = True
            foutx.Visible = True
        End If
    End Sub

    Private Sub Klik1_Click(sender As Object, e As EventArgs) Handles Klik1.Click
        ' This handler serves two counters, testing the lbTel3 branches first and then lbTel4. A
        ' right step writes "1" into the label tied to that step and advances the counter.
        If lbTel3.Text = "62" Then
            lbTel3.Text = "63"
            een1.Text = "1"
            ' Traced with Timer1500: counter 62 gives k = 61 \ 10 = 6, so the sum is 51 + 30, and
            ' the "1" written here is the units digit of 51.
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "66" Then
            ' The counter is not always raised by one: 66 goes to 71, and 72 goes to 74.
            lbTel3.Text = "71"
            someen1.Text = "1"
            ' goed3a makes Timer1500 lay out the sum for counter 71. There k = 7 gives 51 + 3, so
            ' five ten blocks and one unit block are shown, and tien2 stays blank because 3 is
            ' below 10.
            goed3a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "72" Then
            lbTel3.Text = "74"
            een1.Text = "1"
            ' At 74 Timer1500 computes the step as 73 Mod 10 + 1 = 4. It shows the second number's
            ' 3 unit blocks and no ten blocks, and keeps gelijk1 and Panel1b1 hidden until step 5.
            goed2a.Visible = True
            goedx.Visible = True


            'breuken


        ElseIf lbTel4.Text = "1" Then
            lbTel4.Text = "2"
            somT1d.Text = "1"
            ' Step "1" belongs to Timer1500's sum k = 0, which is 12 + 7 = 19, and the "1" written
            ' into somT1d is its tens digit.
            goed1d.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "8" Then
            lbTel4.Text = "9"
            T7d.Text = "1"
            ' Step 8 shows goed2d, while steps 1, 13 and 17 show goed1d. Timer1500 hides all of
            ' these marks once its work is done.
            goed2d.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "13" Then
            lbTel4.Text = "14"
            E3d.Text = "1"
            goed1d.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "17" Then
            lbTel4.Text = "18"
            somE3d.Text = "1"
            goed1d.Visible = True
            goedx.Visible = True


        Else
            ' A wrong click shows all four crosses plus foutx, and leaves both counters unchanged.
            fout1a.Visible = True
            fout1b.Visible = True
            fout1c.Visible = True
            fout1d.Visible = True
            foutx.Visible = True
        End If
    End Sub
End Class
