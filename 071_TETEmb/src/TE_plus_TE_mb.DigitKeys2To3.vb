' Checks a clicked answer of 2 or 3 against a step-by-step exercise whose position is held as text
' in the counter labels lbTel1 to lbTel9. Each click handler walks one ElseIf chain over those
' counters. The first branch whose counter holds a step expecting that digit writes the digit into
' the step's field, shows a row tick with goedx, and sets the counter to its next step. Both
' handlers read and write the same counters, so an exercise can pass from one button to the other:
' Klik2 moves lbTel1 from 55 to 61, and Klik3 then accepts 3 at 61. Without a match, the crosses
' appear and nothing else changes; a correct answer also plays a sound when aan is visible.
Imports System.Data.OleDb
Imports System.Data.SqlServerCe
Imports WMPLib.WindowsMediaPlayer
Imports System.Windows.Forms
Partial Public Class TE_plus_TE_mb
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handles the answer 2. Progress is kept in the Text of the step counters lbTel1 to lbTel9,
    ''' compared as strings. The ElseIf chain acts on the first counter whose value is a step
    ''' expecting 2. A match writes "2" into that step's field, shows its tick and moves the counter
    ''' on. No match shows the crosses and leaves every counter unchanged, so the same step can be
    ''' tried again.
    ''' </summary>
    Private Sub Klik2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik2.Click

        ' Counters are tested in order: lbTel1, then lbTel2, lbTel3 and onward. If two counters
        ' both hold a listed value, for example lbTel1 and lbTel2 both at "103", only lbTel1
        ' advances on this click.
        If lbTel1.Text = "3" Then
            ' For lbTel1 at "3", the 2 goes into t2 and the counter becomes "4". Neither handler
            ' lists "4" for lbTel1, so the next click is judged on the later counters or shows the
            ' crosses.
            lbTel1.Text = "4"
            t2.Text = "2"
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "5" Then
            lbTel1.Text = "6"
            stap1a.Text = "2"
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "82" Then
            lbTel1.Text = "83"
            e1.Text = "2"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "88" Then
            lbTel1.Text = "89"
            som1b.Text = "2"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "103" Then
            ' Fields are reused across exercises: lbTel1 at 3, 103, and in Klik3 at 23 and 63, all
            ' fill t2 with a row-1 tick.
            lbTel1.Text = "104"
            t2.Text = "2"
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "105" Then
            lbTel1.Text = "106"
            stap1a.Text = "2"
            goed1a.Visible = True
            goedx.Visible = True


        ElseIf lbTel1.Text = "53" Then
            lbTel1.Text = "54"
            spl3.Text = "2"
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "55" Then
            ' A tick in row 3 ends an exercise, and the counter jumps to the next value ending in
            ' 1 instead of adding one. Here 55 becomes 61, skipping 56 to 60. Every goed3a, goed3b
            ' and goed3c branch in both handlers follows this rule.
            lbTel1.Text = "61"
            som3b.Text = "2"
            goed3a.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "3" Then
            ' lbTel2 branches are reached only when lbTel1 holds none of the values tested above
            ' it.
            lbTel2.Text = "4"
            t2.Text = "2"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "9" Then
            lbTel2.Text = "10"
            spl1.Text = "2"
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "10" Then
            lbTel2.Text = "11"
            spl3.Text = "2"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "12" Then
            ' This row-3 jump hands the next exercise to the other button: Klik3 accepts 3 at
            ' lbTel2 "21" and writes it into t1.
            lbTel2.Text = "21"
            som3b.Text = "2"
            goed3a.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "122" Then
            ' Comparison is on exact text, so a counter holding "0122" or "122 " would match
            ' neither this branch nor any other.
            lbTel2.Text = "123"
            e1.Text = "2"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "83" Then
            lbTel2.Text = "84"
            t2.Text = "2"
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "103" Then
            lbTel2.Text = "104"
            t2.Text = "2"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "125" Then
            lbTel2.Text = "126"
            stap1a.Text = "2"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "145" Then
            lbTel2.Text = "146"
            stap1a.Text = "2"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "128" Then
            lbTel2.Text = "129"
            som2b.Text = "2"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "109" Then
            lbTel2.Text = "110"
            spl1.Text = "2"
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "110" Then
            lbTel2.Text = "111"
            spl3.Text = "2"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "52" Then
            ' Of the three jump targets 61, 81 and 101, only 101 is listed for lbTel2, in Klik3,
            ' where it takes a 3 into t1.
            lbTel2.Text = "61"
            som3b.Text = "2"
            goed3a.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "72" Then
            lbTel2.Text = "81"
            som3b.Text = "2"
            goed3a.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "92" Then
            lbTel2.Text = "101"
            som3b.Text = "2"
            goed3a.Visible = True

            goedx.Visible = True
        ElseIf lbTel3.Text = "12" Then
            ' For lbTel3 and lbTel4 the field decides the tick: t2a, e2b and e3b show goed1b; e2c,
            ' e3c, e3a and e1b show goed2b; and e3d, the closing step, shows goed3b. This holds in
            ' both handlers.
            lbTel3.Text = "13"
            e2c.Text = "2"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "14" Then
            ' Within a block of ten, lbTel3 ending in 2 fills e2c, ending in 4 fills e3c, and
            ' ending in 6 fills e3d and jumps. The answer digit is the same for the whole block:
            ' 12, 14 and 16 here are all answered 2, while 32, 34 and 36 in Klik3 are all answered
            ' 3.
            lbTel3.Text = "15"
            e3c.Text = "2"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "16" Then
            lbTel3.Text = "21"
            e3d.Text = "2"
            goed3b.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "81" Then
            lbTel3.Text = "82"
            t2a.Text = "2"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "101" Then
            ' lbTel3 reaches "101" from the row-3 jump at "96" further down this handler, so two
            ' clicks of 2 in a row can finish one exercise and open the next.
            lbTel3.Text = "102"
            t2a.Text = "2"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "144" Then
            lbTel3.Text = "145"
            e3a.Text = "2"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "146" Then
            lbTel3.Text = "147"
            e1b.Text = "2"
            goed2b.Visible = True
        ElseIf lbTel3.Text = "47" Then
            lbTel3.Text = "48"
            e2b.Text = "2"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "52" Then
            lbTel3.Text = "53"
            e2c.Text = "2"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "92" Then
            lbTel3.Text = "93"
            e2c.Text = "2"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "112" Then
            lbTel3.Text = "113"
            e2c.Text = "2"
            goed2b.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "54" Then
            lbTel3.Text = "55"
            e3c.Text = "2"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "94" Then
            lbTel3.Text = "95"
            e3c.Text = "2"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "114" Then
            lbTel3.Text = "115"
            e3c.Text = "2"
            goed2b.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "56" Then
            ' The same block pattern repeats at 52, 54, 56, then 92, 94, 96 and 112, 114, 116,
            ' each closing step jumping to the next value ending in 1.
            lbTel3.Text = "61"
            e3d.Text = "2"
            goed3b.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "96" Then
            lbTel3.Text = "101"
            e3d.Text = "2"
            goed3b.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "116" Then
            lbTel3.Text = "121"
            e3d.Text = "2"
            goed3b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "141" Then
            ' All lbTel4 branches come after all lbTel3 branches. At "144" and "146", both
            ' counters fill the same field with the same tick, so the outcome differs only in
            ' which counter advances.
            lbTel4.Text = "142"
            t2a.Text = "2"
            goed1b.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "144" Then
            lbTel4.Text = "145"
            e3a.Text = "2"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "146" Then
            lbTel4.Text = "147"
            e1b.Text = "2"
            goed2b.Visible = True

        ElseIf lbTel4.Text = "67" Then
            lbTel4.Text = "68"
            e2b.Text = "2"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "127" Then
            lbTel4.Text = "128"
            e2b.Text = "2"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "187" Then
            lbTel4.Text = "188"
            e2b.Text = "2"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "89" Then
            ' Here e3b is answered on lbTel4 at 89 and 109, and in Klik3 at 29, each with a row-1
            ' tick.
            lbTel4.Text = "90"
            e3b.Text = "2"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "109" Then
            lbTel4.Text = "110"
            e3b.Text = "2"
            goed1b.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "91" Then
            ' lbTel4 goes from 91 to 101, which Klik3 accepts with a 3 in t2a. The jump from 111
            ' to 121 below lands on a value neither handler lists for lbTel4.
            lbTel4.Text = "101"
            e3d.Text = "2"
            goed3b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "111" Then
            lbTel4.Text = "121"
            e3d.Text = "2"
            goed3b.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "16" Then
            ' lbTel5 and lbTel6 each have a single field, fase2c, with the row-3 tick goed3c, so
            ' every match on them is a closing step that jumps to the next value ending in 1.
            lbTel5.Text = "21"
            fase2c.Text = "2"
            goed3c.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "26" Then
            lbTel5.Text = "31"
            fase2c.Text = "2"
            goed3c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "24" Then
            ' lbTel6 goes from 24 to 31, the same jump rule applied to a counter whose steps end
            ' in 4 rather than 6.
            lbTel6.Text = "31"
            fase2c.Text = "2"
            goed3c.Visible = True
            goedx.Visible = True

        ElseIf lbTel9.Text = "3-" Then
            ' Awaited lbTel9 values end in a dash, and the written value drops it, so "3-" becomes
            ' "4". Every lbTel9 value in both handlers carries a dash, so right after a correct
            ' answer lbTel9 matches no branch until its Text ends in a dash again.
            lbTel9.Text = "4"
            een.Text = "2"
            goed2d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "6-" Then
            ' Each lbTel9 branch fills een and shows goed2d, whichever step it is. Only the
            ' counter value tells the steps apart.
            lbTel9.Text = "7"
            een.Text = "2"
            goed2d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "10-" Then
            lbTel9.Text = "11"
            een.Text = "2"
            goed2d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "11-" Then
            lbTel9.Text = "12"
            een.Text = "2"
            goed2d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "14-" Then
            lbTel9.Text = "15"
            een.Text = "2"
            goed2d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "30-" Then
            lbTel9.Text = "31"
            een.Text = "2"
            goed2d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "37-" Then
            lbTel9.Text = "38"
            een.Text = "2"
            goed2d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "39-" Then
            lbTel9.Text = "40"
            een.Text = "2"
            goed2d.Visible = True
            goedx.Visible = True

        Else
            ' The four crosses are shown together, whatever row the expected step belongs to.
            ' Neither handler ever hides a tick or a cross, so ticks from earlier correct answers
            ' stay visible alongside them.
            fout1a.Visible = True
            fout1b.Visible = True
            fout1c.Visible = True
            fout1d.Visible = True
            foutx.Visible = True
            Exit Sub
        End If
        ' This runs after a right answer only, as a wrong one leaves the Sub first, so the sound
        ' plays whenever aan is visible and the answer matched. Assigning URL starts playback
        ' when the player's autoStart setting is on, which is its default.
        If aan.Visible = True Then
            ' The sound file is given as a fixed absolute path. The counter, field and tick are
            ' already updated before this line, so the answer state is the same whether or not the
            ' sound plays.
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed3.wav"
        End If
    End Sub

    ''' <summary>
    ''' Handles the answer 3 under the same rules as Klik2_Click: the first matching counter wins,
    ''' one step per click, and no match shows the crosses. A step value belongs only in the handler
    ''' whose digit is its answer. Listing the same counter and value in both handlers would accept
    ''' either digit.
    ''' </summary>
    Private Sub Klik3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik3.Click

        ' lbTel1 "10" is answered 3 into spl2, while lbTel2 "10" is answered 2 into spl3 in Klik2.
        ' A value means a different step on each counter.
        If lbTel1.Text = "10" Then
            lbTel1.Text = "11"
            spl2.Text = "3"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "41" Then
            ' lbTel1 at 41 and 61 are both first steps of an exercise, reached by the jumps 35 to
            ' 41 below and 55 to 61 in Klik2. Each takes a 3 into t1.
            lbTel1.Text = "42"
            t1.Text = "3"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "61" Then
            lbTel1.Text = "62"
            t1.Text = "3"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "23" Then
            lbTel1.Text = "24"
            t2.Text = "3"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "25" Then
            lbTel1.Text = "26"
            stap1a.Text = "3"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "63" Then
            ' lbTel1 63 then 65 are two consecutive steps answered with 3, filling t2 and then
            ' stap1a. There is no branch for 64, so the step between them is not advanced here.
            lbTel1.Text = "64"
            t2.Text = "3"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "65" Then
            lbTel1.Text = "66"
            stap1a.Text = "3"

            goed1a.Visible = True

            ' This is the only branch that changes the tens blocks. When lbTel1 is "65", tien1b to
            ' tien3b are hidden and tien4a, tien5a and tien7a are shown in blue.
            tien1b.Visible = False
            tien2b.Visible = False
            tien3b.Visible = False
            tien4a.Visible = True
            tien5a.Visible = True
            tien7a.Visible = True
            tien4a.BackColor = Color.Blue
            tien5a.BackColor = Color.Blue
            tien7a.BackColor = Color.Blue
            goedx.Visible = True
        ElseIf lbTel1.Text = "33" Then
            ' 33 fills spl3 with a row-1 tick, and 35 closes the exercise by jumping to 41, which
            ' this handler also accepts with a 3.
            lbTel1.Text = "34"
            spl3.Text = "3"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "35" Then
            lbTel1.Text = "41"
            som3b.Text = "3"
            goed3a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "1" Then
            ' lbTel2 steps 1, 3 and 5 alternate buttons: 1 takes 3 into t1, 3 takes 2 into t2 in
            ' Klik2, and 5 takes 3 into stap1a.
            lbTel2.Text = "2"
            t1.Text = "3"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "5" Then
            lbTel2.Text = "6"
            stap1a.Text = "3"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "21" Then
            ' lbTel2 reaches 21 and 101 through the row-3 jumps from 12 and 92 in Klik2. Both
            ' start an exercise by writing 3 into t1.
            lbTel2.Text = "22"
            t1.Text = "3"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "101" Then
            lbTel2.Text = "102"
            t1.Text = "3"
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "42" Then
            lbTel2.Text = "43"
            e1.Text = "3"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "23" Then
            lbTel2.Text = "24"
            t2.Text = "3"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "63" Then
            lbTel2.Text = "64"
            t2.Text = "3"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "85" Then
            lbTel2.Text = "86"
            stap1a.Text = "3"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "105" Then
            lbTel2.Text = "106"
            stap1a.Text = "3"
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "48" Then
            lbTel2.Text = "49"
            som2b.Text = "3"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "29" Then
            ' 29 then 30 here, and 89 then 90, pair with 9 then 10 and 109 then 110 in Klik2. The
            ' first of each pair fills spl1 with a row-1 tick, the second fills spl3 with a row-2
            ' tick, and the answer digit decides which handler holds the pair.
            lbTel2.Text = "30"
            spl1.Text = "3"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "89" Then
            lbTel2.Text = "90"
            spl1.Text = "3"
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "30" Then
            lbTel2.Text = "31"
            spl3.Text = "3"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "90" Then
            lbTel2.Text = "91"
            spl3.Text = "3"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "21" Then
            ' lbTel3 reaches 21, 41 and 141 through the jumps from 16 in Klik2 and from 36 and 136
            ' below. Each opens an exercise with t2a and a row-1 tick.
            lbTel3.Text = "22"
            t2a.Text = "3"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "41" Then
            lbTel3.Text = "42"
            t2a.Text = "3"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "141" Then
            lbTel3.Text = "142"
            t2a.Text = "3"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "84" Then
            lbTel3.Text = "85"
            e3a.Text = "3"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "86" Then
            lbTel3.Text = "87"
            e1b.Text = "3"
            goed2b.Visible = True
        ElseIf lbTel3.Text = "27" Then
            lbTel3.Text = "28"
            e2b.Text = "3"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "67" Then
            lbTel3.Text = "68"
            e2b.Text = "3"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "32" Then
            lbTel3.Text = "33"
            e2c.Text = "3"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "132" Then
            lbTel3.Text = "133"
            e2c.Text = "3"
            goed2b.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "34" Then
            lbTel3.Text = "35"
            e3c.Text = "3"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "134" Then
            lbTel3.Text = "135"
            e3c.Text = "3"
            goed2b.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "36" Then
            ' After this jump to 41, the next click of 3 is accepted by the lbTel3 "41" branch
            ' above.
            lbTel3.Text = "41"
            e3d.Text = "3"
            goed3b.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "136" Then
            lbTel3.Text = "141"
            e3d.Text = "3"
            goed3b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "101" Then
            ' lbTel4 "101" is reached from the Klik2 jump at lbTel4 "91", so that exercise closes
            ' on a 2 and opens on a 3.
            lbTel4.Text = "102"
            t2a.Text = "3"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "161" Then
            lbTel4.Text = "162"
            t2a.Text = "3"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "64" Then
            lbTel4.Text = "65"
            e3a.Text = "3"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "66" Then
            lbTel4.Text = "67"
            e1b.Text = "3"
            goed2b.Visible = True

        ElseIf lbTel4.Text = "47" Then
            lbTel4.Text = "48"
            e2b.Text = "3"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "107" Then
            lbTel4.Text = "108"
            e2b.Text = "3"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "29" Then
            lbTel4.Text = "30"
            e3b.Text = "3"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "31" Then
            ' This is the row-3 jump again: 31 becomes 41, so lbTel4 skips 32 to 40.
            lbTel4.Text = "41"
            e3d.Text = "3"
            goed3b.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "46" Then
            ' lbTel5 jumps from 46 to 51 and from 96 to 101, following the same ending-in-6
            ' closing steps as lbTel5 16 and 26 in Klik2.
            lbTel5.Text = "51"
            fase2c.Text = "3"
            goed3c.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "96" Then
            lbTel5.Text = "101"
            fase2c.Text = "3"
            goed3c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "44" Then
            ' lbTel6 closes at values ending in 4 here too: 44 becomes 51 and 94 becomes 101.
            lbTel6.Text = "51"
            fase2c.Text = "3"
            goed3c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "94" Then
            lbTel6.Text = "101"
            fase2c.Text = "3"
            goed3c.Visible = True
            goedx.Visible = True

        ElseIf lbTel9.Text = "2-" Then
            ' "2-" becomes "3", which does not equal the "3-" that Klik2 waits for. Comparing the
            ' strings keeps the dashed and plain forms apart.
            lbTel9.Text = "3"
            een.Text = "3"
            goed2d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "5-" Then
            lbTel9.Text = "6"
            een.Text = "3"
            goed2d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "9-" Then
            lbTel9.Text = "10"
            een.Text = "3"
            goed2d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "13-" Then
            lbTel9.Text = "14"
            een.Text = "3"
            goed2d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "25-" Then
            lbTel9.Text = "26"
            een.Text = "3"
            goed2d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "26-" Then
            ' "25-" and "26-" are consecutive steps both answered 3. After this branch, lbTel9
            ' holds "27", which is listed in neither handler.
            lbTel9.Text = "27"
            een.Text = "3"
            goed2d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "35-" Then
            lbTel9.Text = "36"
            een.Text = "3"
            goed2d.Visible = True
            goedx.Visible = True

        Else
            fout1a.Visible = True
            fout1b.Visible = True
            fout1c.Visible = True
            fout1d.Visible = True
            foutx.Visible = True
            Exit Sub
        End If
        ' As in Klik2, a wrong answer has already left the Sub, so this plays only after a match
        ' while aan is visible.
        If aan.Visible = True Then
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed3.wav"
        End If
    End Sub


End Class
