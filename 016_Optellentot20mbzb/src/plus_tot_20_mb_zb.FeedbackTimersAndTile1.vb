' Runs the feedback pauses and the first answer tile of a sum-to-twenty exercise form. Each
' exercise keeps its progress as text in a counter label: lbTel1, lbTel2, lbTel3, lbTel5 or
' lbTel6. A click on tile lb1 tests those counters in a fixed order. On a matching state it
' advances that counter and shows a correct image; otherwise it shows an error image. The one-shot
' timers Timer2000, Timer3000 and Timer4000 hide the feedback images and write the next question
' into the row label picked by the counter. They also clear the board at the half-way marker and
' at "22", and at "22" they start Timer1000.
Imports System.Data.SqlServerCe
Partial Public Class plus_tot_20_mb_zb
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Tick handler for the lbTel1 exercise, where each question asks for the number that brings a
    ''' given value up to 20.
    ''' </summary>
    Private Sub Timer2000_Tick(sender As System.Object, e As System.EventArgs) Handles Timer2000.Tick
        ' Switching the timer off first makes each enabling give exactly one tick, so the next
        ' question is written once per pause and not again every interval.
        Timer2000.Enabled = False
        ' "22" is the end state of this exercise, and control passes to Timer1000.
        If lbTel1.Text = "22" Then
            Timer1000.Enabled = True
        End If
        ' Hides whatever hint or correct image the last click showed, so each new question starts
        ' with no feedback on screen.
        raad1.Visible = False
        raad2.Visible = False
        raad3.Visible = False
        goed1.Visible = False
        goed2.Visible = False
        goed3.Visible = False

        ' At the half-way marker "11-" and at the end state "22", the three marks of every row and
        ' all ten question rows are cleared, so the second round starts on an empty grid.
        If lbTel1.Text = "11-" Or lbTel1.Text = "22" Then
            goed3.Visible = False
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

        ' The sixteen answer tiles are blanked only at the end state; at "11-" they are refilled
        ' further down instead.
        If lbTel1.Text = "22" Then
            lb1.Text = ""
            lb2.Text = ""
            lb3.Text = ""
            lb4.Text = ""
            lb5.Text = ""
            lb6.Text = ""
            lb7.Text = ""
            lb8.Text = ""
            lb9.Text = ""
            lb10.Text = ""
            lb11.Text = ""
            lb12.Text = ""
            lb13.Text = ""
            lb14.Text = ""
            lb15.Text = ""
            lb16.Text = ""
        End If
        ' A counter n from 2 to 10 writes row lb{n}a, and n from 12 to 20 reuses row lb{n-10}a.
        ' For example, "15" writes "3 + ?   =   20" into lb5a. A plain "11", as lb1_Click sets it,
        ' matches no branch, so only the "11-" marker starts the second round.
        If lbTel1.Text = "2" Then
            lb2a.Text = "13 + ?   =   20"
        ElseIf lbTel1.Text = "3" Then
            lb3a.Text = "17 + ?   =   20"
        ElseIf lbTel1.Text = "4" Then
            lb4a.Text = "7 + ?   =   20"
        ElseIf lbTel1.Text = "5" Then
            lb5a.Text = "4 + ?   =   20"
        ElseIf lbTel1.Text = "6" Then
            lb6a.Text = "18 + ?   =   20"
        ElseIf lbTel1.Text = "7" Then
            lb7a.Text = "12 + ?   =   20"
        ElseIf lbTel1.Text = "8" Then
            lb8a.Text = "16 + ?   =   20"
        ElseIf lbTel1.Text = "9" Then
            lb9a.Text = "5 + ?   =   20"
        ElseIf lbTel1.Text = "10" Then
            lb10a.Text = "19 + ?   =   20"
        ElseIf lbTel1.Text = "11-" Then
            lb1.Text = "5"
            lb2.Text = "6"
            lb3.Text = "7"
            lb4.Text = "8"
            lb5.Text = "9"
            lb6.Text = "10"
            lb7.Text = "11"
            lb8.Text = "12"
            lb9.Text = "13"
            lb10.Text = "14"
            lb11.Text = "15"
            lb12.Text = "16"
            lb13.Text = "17"
            lb14.Text = "18"
            lb15.Text = "19"
            lb16.Text = "20"
            lb1a.Text = "1 + ?   =   20"
        ElseIf lbTel1.Text = "12" Then
            lb2a.Text = "2 + ?   =   20"
        ElseIf lbTel1.Text = "13" Then
            lb3a.Text = "14 + ?   =   20"
        ElseIf lbTel1.Text = "14" Then
            lb4a.Text = "8 + ?   =   20"
        ElseIf lbTel1.Text = "15" Then
            lb5a.Text = "3 + ?   =   20"
        ElseIf lbTel1.Text = "16" Then
            lb6a.Text = "6 + ?   =   20"
        ElseIf lbTel1.Text = "17" Then
            lb7a.Text = "11 + ?   =   20"
        ElseIf lbTel1.Text = "18" Then
            lb8a.Text = "9 + ?   =   20"
        ElseIf lbTel1.Text = "19" Then
            lb9a.Text = "15 + ?   =   20"
        ElseIf lbTel1.Text = "20" Then
            lb10a.Text = "0 + ?   =   20"
        End If
    End Sub


    ''' <summary>
    ''' Tick handler for the lbTel2 exercise. It has the same pause, clearing and row layout as
    ''' Timer2000_Tick, but its questions are plain sums to be matched with a tile of equal total.
    ''' </summary>
    Private Sub Timer3000_Tick(sender As System.Object, e As System.EventArgs) Handles Timer3000.Tick
        Timer3000.Enabled = False
        ' On "22" this exercise also hands over to Timer1000.
        If lbTel2.Text = "22" Then
            Timer1000.Enabled = True
        End If
        raad1.Visible = False
        raad2.Visible = False
        raad3.Visible = False
        goed1.Visible = False
        goed2.Visible = False
        goed3.Visible = False
        ' Unlike Timer2000_Tick, this handler never blanks the sixteen tiles, so at "22" they keep
        ' the texts set at "11-".
        If lbTel2.Text = "11-" Or lbTel2.Text = "22" Then
            goed3.Visible = False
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
        ' Counter n writes row lb{n}a for 2 to 10 and lb{n-10}a for 12 to 20. For example, "16"
        ' writes "18 + 2" into lb6a, which tile lb1 (" 2 + 18") matches in lb1_Click.
        If lbTel2.Text = "2" Then
            lb2a.Text = "15 + 4"
        ElseIf lbTel2.Text = "3" Then
            lb3a.Text = "7 + 12"
        ElseIf lbTel2.Text = "4" Then
            lb4a.Text = "4 + 13"
        ElseIf lbTel2.Text = "5" Then
            lb5a.Text = "5 + 15"
        ElseIf lbTel2.Text = "6" Then
            lb6a.Text = "9 + 6"
        ElseIf lbTel2.Text = "7" Then
            lb7a.Text = "6 + 14"
        ElseIf lbTel2.Text = "8" Then
            lb8a.Text = "6 + 7"
        ElseIf lbTel2.Text = "9" Then
            lb9a.Text = "16 + 4"
        ElseIf lbTel2.Text = "10" Then
            lb10a.Text = "13 + 6"
        ElseIf lbTel2.Text = "11-" Then
            ' All sixteen tiles and the first second-round row are set in one statement line. The
            ' texts differ in spacing, so any code that compares tile text must match it character
            ' for character.
            lb1.Text = " 2 + 18" : lb2.Text = " 3 + 14" : lb3.Text = " 4 + 12" : lb4.Text = " 5 + 14" : lb5.Text = " 6 +   7" : lb6.Text = " 7 +   4" : lb7.Text = " 7 +   5" : lb8.Text = " 7 +   8" : lb9.Text = "  8 +   3" : lb10.Text = "  8 + 12 " : lb11.Text = "  9 +   8" : lb12.Text = "12 +   4" : lb13.Text = "13 +   3" : lb14.Text = "14 +   3" : lb15.Text = "17 +   3" : lb16.Text = "18 +   2" : lb1a.Text = "12 +  8"
        ElseIf lbTel2.Text = "12" Then
            lb2a.Text = "14 + 5"
        ElseIf lbTel2.Text = "13" Then
            lb3a.Text = "3 + 17"
        ElseIf lbTel2.Text = "14" Then
            lb4a.Text = "3 + 8"
        ElseIf lbTel2.Text = "15" Then
            lb5a.Text = "8 + 9"
        ElseIf lbTel2.Text = "16" Then
            lb6a.Text = "18 + 2"
        ElseIf lbTel2.Text = "17" Then
            lb7a.Text = "8 + 7"
        ElseIf lbTel2.Text = "18" Then
            lb8a.Text = "5 + 7"
        ElseIf lbTel2.Text = "19" Then
            lb9a.Text = "3 + 14"
        ElseIf lbTel2.Text = "20" Then
            lb10a.Text = "4 + 7"
        End If
    End Sub

    ''' <summary>
    ''' One timer serves three exercises, tracked by lbTel3, lbTel5 and lbTel6. Each counter is
    ''' tested in its own If block, so a counter that matches none of its values leaves the rows
    ''' untouched.
    ''' </summary>
    Private Sub Timer4000_Tick(sender As System.Object, e As System.EventArgs) Handles Timer4000.Tick
        Timer4000.Enabled = False
        ' Any of the three counters at "22" starts Timer1000.
        If lbTel3.Text = "22" Or lbTel5.Text = "22" Or lbTel6.Text = "22" Then
            Timer1000.Enabled = True
        End If
        raad1.Visible = False
        raad2.Visible = False
        raad3.Visible = False
        goed1.Visible = False
        goed2.Visible = False
        goed3.Visible = False

        ' lbTel6 uses "11--" as its half-way marker, while lbTel3 and lbTel5 use "11-". A change
        ' to either marker must be made here and in that exercise's own branches below.
        If lbTel3.Text = "11-" Or lbTel3.Text = "22" Or lbTel5.Text = "11-" Or lbTel5.Text = "22" Or lbTel6.Text = "11--" Or lbTel6.Text = "22" Then

            goed3.Visible = False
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
        ' The tiles are blanked only at the end state of one of the three exercises.
        If lbTel3.Text = "22" Or lbTel5.Text = "22" Or lbTel6.Text = "22" Then
            lb1.Text = ""
            lb2.Text = ""
            lb3.Text = ""
            lb4.Text = ""
            lb5.Text = ""
            lb6.Text = ""
            lb7.Text = ""
            lb8.Text = ""
            lb9.Text = ""
            lb10.Text = ""
            lb11.Text = ""
            lb12.Text = ""
            lb13.Text = ""
            lb14.Text = ""
            lb15.Text = ""
            lb16.Text = ""
        End If
        ' Counter-to-row mapping for lbTel3 follows the same rule as the other exercises: n from 2
        ' to 10 goes to lb{n}a, and n from 12 to 20 goes to lb{n-10}a.
        If lbTel3.Text = "2" Then
            lb2a.Text = "7 + 8"
        ElseIf lbTel3.Text = "3" Then
            lb3a.Text = "6 + 5"
        ElseIf lbTel3.Text = "4" Then
            lb4a.Text = "7 + 6"
        ElseIf lbTel3.Text = "5" Then
            lb5a.Text = "6 + 9"
        ElseIf lbTel3.Text = "6" Then
            lb6a.Text = "5 + 8"
        ElseIf lbTel3.Text = "7" Then
            lb7a.Text = "9 + 7"
        ElseIf lbTel3.Text = "8" Then
            lb8a.Text = "7 + 5"
        ElseIf lbTel3.Text = "9" Then
            lb9a.Text = "4 + 9"
        ElseIf lbTel3.Text = "10" Then
            lb10a.Text = "7 + 4"
        ElseIf lbTel3.Text = "11-" Then
            ' At "11-" the sixteen tiles get the "+n   +m" texts used by the lbTel3 exercise, and
            ' row lb1a gets "8 + 6".
            lb1.Text = "+1   +1" : lb2.Text = "+1   +3" : lb3.Text = "+1   +4" : lb4.Text = "+1   +6" : lb5.Text = "+1   +8" : lb6.Text = "+2   +1" : lb7.Text = "+2   +2" : lb8.Text = "+2   +3" : lb9.Text = "+2   +4" : lb10.Text = "+2   +6" : lb11.Text = "+3   +1" : lb12.Text = "+3   +2" : lb13.Text = "+3   +3" : lb14.Text = "+4   +2" : lb15.Text = "+4   +3" : lb16.Text = "+4   +4" : lb1a.Text = "8 + 6"
        ElseIf lbTel3.Text = "12" Then
            lb2a.Text = "8 + 8"
        ElseIf lbTel3.Text = "13" Then
            lb3a.Text = "3 + 8"
        ElseIf lbTel3.Text = "14" Then
            lb4a.Text = "6 + 7"
        ElseIf lbTel3.Text = "15" Then
            lb5a.Text = "2 + 9"
        ElseIf lbTel3.Text = "16" Then
            lb6a.Text = "9 + 5"
        ElseIf lbTel3.Text = "17" Then
            lb7a.Text = "9 + 9"
        ElseIf lbTel3.Text = "18" Then
            lb8a.Text = "4 + 7"
        ElseIf lbTel3.Text = "19" Then
            lb9a.Text = "6 + 6"
        ElseIf lbTel3.Text = "20" Then
            lb10a.Text = "8 + 5"
        End If
        ' lbTel5 questions end in "=   ?". Its "11-" branch writes only row lb1a and refills no
        ' tiles, so the tiles keep their previous texts.
        If lbTel5.Text = "2" Then
            lb2a.Text = "3 + 16   =   ?"
        ElseIf lbTel5.Text = "3" Then
            lb3a.Text = "9 + 4   =   ?"
        ElseIf lbTel5.Text = "4" Then
            lb4a.Text = "3 + 8   =   ?"
        ElseIf lbTel5.Text = "5" Then
            lb5a.Text = "5 + 12   =   ?"
        ElseIf lbTel5.Text = "6" Then
            lb6a.Text = "4 + 13   =   ?"
        ElseIf lbTel5.Text = "7" Then
            lb7a.Text = "13 + 7   =   ?"
        ElseIf lbTel5.Text = "8" Then
            lb8a.Text = "14 + 2   =   ?"
        ElseIf lbTel5.Text = "9" Then
            lb9a.Text = "7 + 7   =   ?"
        ElseIf lbTel5.Text = "10" Then
            lb10a.Text = "17 + 2   =   ?"
        ElseIf lbTel5.Text = "11-" Then
            lb1a.Text = "3 + 15   =   ?"
        ElseIf lbTel5.Text = "12" Then
            lb2a.Text = "3 + 9   =   ?"
        ElseIf lbTel5.Text = "13" Then
            lb3a.Text = "8 + 6   =   ?"
        ElseIf lbTel5.Text = "14" Then
            lb4a.Text = "16 + 2   =   ?"
        ElseIf lbTel5.Text = "15" Then
            lb5a.Text = "4 + 16   =   ?"
        ElseIf lbTel5.Text = "16" Then
            lb6a.Text = "9 + 9   =   ?"
        ElseIf lbTel5.Text = "17" Then
            lb7a.Text = "11 + 9   =   ?"
        ElseIf lbTel5.Text = "18" Then
            lb8a.Text = "6 + 5   =   ?"
        ElseIf lbTel5.Text = "19" Then
            lb9a.Text = "4 + 7   =   ?"
        ElseIf lbTel5.Text = "20" Then
            lb10a.Text = "2 + 18   =   ?"
        ElseIf lbTel5.Text = "22" Then
        End If
        ' lbTel6 swaps the tile set three times, with subtraction facts at "6", "11--" and "16".
        ' These assignments overwrite the tiles directly, without the blanking used at "22".
        If lbTel6.Text = "6" Then
            lb1.Text = "14 - 2"
            lb2.Text = "14 - 5"
            lb3.Text = "14 - 7"
            lb4.Text = "14 - 9"
            lb5.Text = "17 - 2"
            lb6.Text = "17 - 4"
            lb7.Text = "20 - 3"
            lb8.Text = "20 - 9"
            lb9.Text = "17 - 12"
            lb10.Text = "17 - 13"
            lb11.Text = "17 - 15"
            lb12.Text = "18 - 12"
            lb13.Text = "18 - 16"
            lb14.Text = "19 - 13"
            lb15.Text = "20 - 11"
            lb16.Text = "20 - 17"
        ElseIf lbTel6.Text = "11--" Then
            lb1.Text = "11 - 3"
            lb2.Text = "11 - 5"
            lb3.Text = "11 - 6"
            lb4.Text = "11 - 8"
            lb5.Text = "12 - 4"
            lb6.Text = "12 - 6"
            lb7.Text = "12 - 8"
            lb8.Text = "13 - 4"
            lb9.Text = "13 -  7"
            lb10.Text = "13 -  9"
            lb11.Text = "14 -  3"
            lb12.Text = "15 -  7"
            lb13.Text = "16 -  5"
            lb14.Text = "16 -  7"
            lb15.Text = "16 - 11"
            lb16.Text = "17 - 12"
        ElseIf lbTel6.Text = "16" Then
            lb1.Text = "13 - 5"
            lb2.Text = "14 - 6"
            lb3.Text = "14 - 8"
            lb4.Text = "17 - 8"
            lb5.Text = "17 - 9"
            lb6.Text = "18 - 4"
            lb7.Text = "20 - 4"
            lb8.Text = "20 - 8"
            lb9.Text = "14 - 11"
            lb10.Text = "15 - 13"
            lb11.Text = "16 - 15"
            lb12.Text = "17 - 14"
            lb13.Text = "18 - 14"
            lb14.Text = "19 - 12"
            lb15.Text = "20 - 12"
            lb16.Text = "20 - 16"
        End If
        ' Same row mapping for lbTel6, with "11--" writing lb1a where the other exercises use
        ' "11-".
        If lbTel6.Text = "2" Then
            lb2a.Text = "12 + 7"
        ElseIf lbTel6.Text = "3" Then
            lb3a.Text = "6 + 13"
        ElseIf lbTel6.Text = "4" Then
            lb4a.Text = "4 + 12"
        ElseIf lbTel6.Text = "5" Then
            lb5a.Text = "7 + 8"
        ElseIf lbTel6.Text = "6" Then
            lb6a.Text = "9 + 5"
        ElseIf lbTel6.Text = "7" Then
            lb7a.Text = "13 + 4"
        ElseIf lbTel6.Text = "8" Then
            lb8a.Text = "11 + 9"
        ElseIf lbTel6.Text = "9" Then
            lb9a.Text = "2 + 15"
        ElseIf lbTel6.Text = "10" Then
            lb10a.Text = "3 + 17"
        ElseIf lbTel6.Text = "11--" Then
            lb1a.Text = "8 + 4"
        ElseIf lbTel6.Text = "12" Then
            lb2a.Text = "6 + 5"
        ElseIf lbTel6.Text = "13" Then
            lb3a.Text = "4 + 9"
        ElseIf lbTel6.Text = "14" Then
            lb4a.Text = "3 + 8"
        ElseIf lbTel6.Text = "15" Then
            lb5a.Text = "5 + 11"
        ElseIf lbTel6.Text = "16" Then
            lb6a.Text = "14 + 4"
        ElseIf lbTel6.Text = "17" Then
            lb7a.Text = "8 + 9"
        ElseIf lbTel6.Text = "18" Then
            lb8a.Text = "16 + 4"
        ElseIf lbTel6.Text = "19" Then
            lb9a.Text = "8 + 12"
        ElseIf lbTel6.Text = "20" Then
            lb10a.Text = "6 + 8"
        End If
    End Sub

    ''' <summary>
    ''' Click on answer tile lb1. It accepts the click only for counter states whose current
    ''' question lb1 answers; in every other state it shows the error images.
    ''' </summary>
    Private Sub lb1_Click(sender As System.Object, e As System.EventArgs) Handles lb1.Click
        ' The ElseIf chain stops at the first matching counter, so one click advances at most one
        ' exercise, and lbTel1 states take precedence over the later ones.
        If lbTel1.Text = "10" Then
            ' The counter moves to "11", not "11-", so Timer2000_Tick has no branch for the new
            ' value.
            lbTel1.Text = "11" : goed3.Visible = True : goedx.Visible = True
        ElseIf lbTel1.Text = "19" Then
            ' At counter "19" the question is "15 + ?   =   20", and lb1 holds "5" from the
            ' half-way fill.
            lbTel1.Text = "20" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "16" Then
            ' At counter "16", row lb6a shows "18 + 2", which lb1's " 2 + 18" matches.
            lbTel2.Text = "17" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "9" Then
            lbTel3.Text = "10" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "15" Then
            lbTel3.Text = "16" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel6.Text = "14" Then
            lbTel6.Text = "14-" : lb1.Text = "" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel6.Text = "14-" And lb4.Text = "" Then
            lbTel6.Text = "15" : lb1.Text = "" : goed2.Visible = True : goedx.Visible = True
        Else
            fout1.Visible = True : foutx.Visible = True

        End If
    End Sub
End Class
