' Checks the digits 5 to 9 that a pupil clicks in a subtraction drill, reading the text of the
' counter labels lbTel2, lbTel3, lbTel4, lbTel6 and lbTel7 as the step each exercise has reached.
' Each handler looks for the first counter whose text is a step answered by its digit. On a match
' it writes the digit into that step's answer label, moves the counter to the next step and shows
' a tick; with no match it shows all four crosses. mn_Click picks an exercise by setting its
' counter to "1+" and every other counter to "0". Timer1500_Tick later hides the ticks, loads the
' next question from the counters and calls Evaluatie once a counter equals its entry in einde. In
' these handlers the counters are the only state that is read; answer labels and mark boxes are
' only written.
Partial Public Class TminT
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shown by every branch that accepts a digit, together with the tick for the answer position
    ''' that branch fills.
    ''' </summary>
    Friend WithEvents goedx As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Shown together with fout1a, fout1b and fout1c: every Else branch in these handlers makes all
    ''' four visible at once, whichever exercise is active.
    ''' </summary>
    Friend WithEvents foutx As System.Windows.Forms.PictureBox
    Friend WithEvents fout1b As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' goed1b and goed2b are the lbTel2 ticks. Most lbTel2 steps show goed1b; the somE1 steps (keys
    ''' "22" and "42") and the E2 step at "71" show goed2b.
    ''' </summary>
    Friend WithEvents goed1b As System.Windows.Forms.PictureBox
    Friend WithEvents goed2b As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' T3, T4, E2, somT2, somT3 and somE1 are the answer slots of the lbTel2 exercise. These
    ''' handlers only overwrite them, and Timer1500_Tick blanks them for the next question, setting
    ''' E2 to "?".
    ''' </summary>
    Friend WithEvents somT2 As System.Windows.Forms.Label
    Friend WithEvents somE1 As System.Windows.Forms.Label
    Friend WithEvents T3 As System.Windows.Forms.Label
    Friend WithEvents T4 As System.Windows.Forms.Label
    Friend WithEvents E2 As System.Windows.Forms.Label
    Friend WithEvents somT3 As System.Windows.Forms.Label
    ''' <summary>
    ''' In these handlers a plain lbTel6 or lbTel7 value takes the tens digit into tien and gets a
    ''' trailing "-". An lbTel7 value ending in "-" takes the ones digit into een and moves on to
    ''' the next number.
    ''' </summary>
    Friend WithEvents lbTel6 As System.Windows.Forms.Label
    Friend WithEvents lbTel7 As System.Windows.Forms.Label
    ''' <summary>
    ''' lbTel3 and lbTel4 share several keys, e.g. "5", "33", "51" and "63" in Klik5. lbTel3 is
    ''' tested first, so it alone would move if both held such a value. mn_Click puts the unchosen
    ''' counters at "0", a key that no branch here has.
    ''' </summary>
    Friend WithEvents lbTel4 As System.Windows.Forms.Label
    Friend WithEvents lbTel2 As System.Windows.Forms.Label
    Friend WithEvents lbTel3 As System.Windows.Forms.Label
    ''' <summary>
    ''' tien1, tien2, een1, somtien1 and someen1 are the exercise 3 and 4 answer slots.
    ''' Timer1500_Tick resets tien1 and tien2 to "?" and the others to "" when it loads a new
    ''' question.
    ''' </summary>
    Friend WithEvents tien2 As System.Windows.Forms.Label
    Friend WithEvents een1 As System.Windows.Forms.Label
    Friend WithEvents tien1 As System.Windows.Forms.Label
    Friend WithEvents someen1 As System.Windows.Forms.Label
    Friend WithEvents somtien1 As System.Windows.Forms.Label
    ''' <summary>
    ''' In these handlers only the last lbTel4 step of a ten shows goed3a, the step that fills
    ''' someen1. Timer1500_Tick tests goed3a to build the next exercise 3 or 4 picture.
    ''' </summary>
    Friend WithEvents goed3a As System.Windows.Forms.PictureBox
    Friend WithEvents goed1a As System.Windows.Forms.PictureBox
    Friend WithEvents goed2a As System.Windows.Forms.PictureBox
    Friend WithEvents fout1a As System.Windows.Forms.PictureBox
    Friend WithEvents fout1c As System.Windows.Forms.PictureBox
    Friend WithEvents goed1c As System.Windows.Forms.PictureBox
    Friend WithEvents goed2c As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' tien and een take the tens and ones of the answer in exercises 6 and 7. Timer1500_Tick sets
    ''' tien back to "?" and een to "" after a tick in which goed2c shows.
    ''' </summary>
    Friend WithEvents een As System.Windows.Forms.Label
    Friend WithEvents tien As System.Windows.Forms.Label

    ''' <summary>
    ''' Handler for the digit 5. Each branch pairs a counter label's current text with a step whose
    ''' answer is 5. A match advances that counter, writes "5" into the answer label and shows the
    ''' tick for that answer position plus goedx. Branches are tried top to bottom: lbTel2, then
    ''' lbTel3, lbTel4, lbTel6 and lbTel7. If two counters both held a matching value, only the
    ''' first one listed would move.
    ''' </summary>
    Private Sub Klik5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik5.Click
        ' Counters are compared as exact text, so "5", "05" and "5-" are three different states. A
        ' step's key must be written exactly as the previous step leaves the label.
        If lbTel2.Text = "5" Then
            lbTel2.Text = "6"
            T3.Text = "5"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "22" Then
            ' From "22", two presses of 5 are both right. The first writes somE1 with goed2b and
            ' moves to "23"; the second press then matches the next branch, writes somT2 with
            ' goed1b and moves to "24".
            lbTel2.Text = "23"
            somE1.Text = "5"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "23" Then
            lbTel2.Text = "24"
            somT2.Text = "5"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "27" Then
            lbTel2.Text = "28"
            T4.Text = "5"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "31" Then
            lbTel2.Text = "32"
            E2.Text = "5"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "39" Then
            lbTel2.Text = "40"
            somT3.Text = "5"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "42" Then
            lbTel2.Text = "43"
            somE1.Text = "5"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "43" Then
            lbTel2.Text = "44"
            somT2.Text = "5"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "47" Then
            lbTel2.Text = "48"
            T4.Text = "5"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "51" Then
            lbTel2.Text = "52"
            E2.Text = "5"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "59" Then
            lbTel2.Text = "60"
            somT3.Text = "5"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "5" Then
            ' lbTel3 is only tested when lbTel2 matched none of the keys above. With lbTel2 at
            ' "0", as mn_Click leaves it, that holds for every lbTel3 step.
            lbTel3.Text = "6"
            somtien1.Text = "5"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "33" Then
            lbTel3.Text = "34"
            tien2.Text = "5"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "51" Then
            lbTel3.Text = "52"
            tien1.Text = "5"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "63" Then
            lbTel3.Text = "64"
            tien2.Text = "5"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "5" Then
            lbTel4.Text = "6"
            somtien1.Text = "5"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "33" Then
            lbTel4.Text = "34"
            tien2.Text = "5"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "51" Then
            lbTel4.Text = "52"
            tien1.Text = "5"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "63" Then
            lbTel4.Text = "64"
            tien2.Text = "5"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "62" Then
            ' The ones steps in a ten of lbTel4 come in pairs. "62" writes een1 with goed2a and
            ' gives "63", and the "63" branch above then writes tien2 with goed1a. So pressing 5
            ' twice from "62" passes both steps.
            lbTel4.Text = "63"
            een1.Text = "5"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "66" Then
            ' The last step of an lbTel4 block jumps to the next ten: "66" goes to "71", not "67".
            ' The other handlers make the same jump, e.g. "6" to "11" and "96" to "100". So these
            ' handlers never move lbTel4 to a value ending in 7, 8, 9 or 0.
            lbTel4.Text = "71"
            ' After this step, Timer1500_Tick sees goed3a with lbTel3 at "0" and lbTel4 at "71".
            ' It computes k = (0 + 71 - 1) \ 10 = 7, so the picture shows tientallen3(7) = 4 tens
            ' and eenheden4(7) = 8 ones. Because 71 Mod 10 = 1, it also shows aftrekkers3(7) = 3
            ' subtrahend blocks in blue.
            someen1.Text = "5"
            goed3a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "10" Then
            ' The lbTel6 steps in these handlers only take a tens digit and leave "N-"; no branch
            ' here has an lbTel6 key ending in "-". Timer1500_Tick turns such a value into the
            ' next number, e.g. "10-" into "11" through Val("10-") + 1 = 11, but only on a tick
            ' where goed2c is visible.
            lbTel6.Text = "10-"
            tien.Text = "5"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "15" Then
            lbTel6.Text = "15-"
            tien.Text = "5"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "17" Then
            lbTel6.Text = "17-"
            tien.Text = "5"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "33" Then
            lbTel6.Text = "33-"
            tien.Text = "5"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "6-" Then
            ' This closes the lbTel7 question at "6": Klik6 took its tens digit on the "6" step.
            ' The counter moves to "7", which Klik8 then reads as the next tens step.
            lbTel7.Text = "7"
            een.Text = "5"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "10" Then
            lbTel7.Text = "10-"
            tien.Text = "5"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "15" Then
            lbTel7.Text = "15-"
            tien.Text = "5"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "16-" Then
            ' goed2c shows after this step, so Timer1500_Tick computes n = Val(lbTel6) +
            ' Val(lbTel7). With lbTel6 at "0" that is 0 + 17 = 17, and som1a gets the text of the
            ' control Oef17 with "=" removed. The next tens digit, for "17", is the 5 taken a few
            ' branches below.
            lbTel7.Text = "17"
            een.Text = "5"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "17" Then
            lbTel7.Text = "17-"
            tien.Text = "5"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "22-" Then
            lbTel7.Text = "23"
            een.Text = "5"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "24" Then
            lbTel7.Text = "24-"
            tien.Text = "5"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "30-" Then
            lbTel7.Text = "31"
            een.Text = "5"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "33-" Then
            lbTel7.Text = "34"
            een.Text = "5"
            goed2c.Visible = True
            goedx.Visible = True
        Else
            ' Counters at "0" or "1+", as after choosing exercise 1 or 5 in the menu, always land
            ' here. None of these handlers reads lbTel1 or lbTel5, and none has either of those
            ' keys.
            fout1a.Visible = True
            fout1b.Visible = True
            fout1c.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Handler for the digit 6, with the same scheme as the digit 5. A counter value should appear
    ''' in only one digit handler. If two handlers had the same key, both digits would be accepted
    ''' for that step.
    ''' </summary>
    Private Sub Klik6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik6.Click
        If lbTel2.Text = "15" Then
            ' Here lbTel2 moves by one ("15" to "16") and T3 takes 6, the same slot the "5", "25"
            ' and "45" steps fill with other digits.
            lbTel2.Text = "16"
            T3.Text = "6"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "81" Then
            lbTel2.Text = "82"
            E2.Text = "6"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "89" Then
            lbTel2.Text = "90"
            somT3.Text = "6"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "11" Then
            lbTel3.Text = "12"
            tien1.Text = "6"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "23" Then
            lbTel3.Text = "24"
            tien2.Text = "6"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "91" Then
            lbTel3.Text = "92"
            tien1.Text = "6"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "11" Then
            lbTel4.Text = "12"
            tien1.Text = "6"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "23" Then
            lbTel4.Text = "24"
            tien2.Text = "6"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "52" Then
            lbTel4.Text = "53"
            een1.Text = "6"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "56" Then
            ' Last step of an lbTel4 block: the counter jumps from "56" to "61", the start of the
            ' next ten.
            lbTel4.Text = "61"
            someen1.Text = "6"
            goed3a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "82" Then
            lbTel4.Text = "83"
            een1.Text = "6"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "86" Then
            ' This ends a ten of lbTel4 like "56" does: "86" jumps to "91". The "91" branch below
            ' then takes the first digit of the next question.
            lbTel4.Text = "91"
            someen1.Text = "6"
            goed3a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "91" Then
            lbTel4.Text = "92"
            ' At "91", Timer1500_Tick's k is (0 + 91 - 1) \ 10 = 9, and tientallen3(9) = 6 tens
            ' are shown, the digit this step accepts. The "92" step in Klik9 then takes 9, which
            ' is eenheden4(9).
            tien1.Text = "6"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "6" Then
            lbTel6.Text = "6-"
            tien.Text = "6"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "11" Then
            lbTel6.Text = "11-"
            tien.Text = "6"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "24" Then
            lbTel6.Text = "24-"
            tien.Text = "6"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "6" Then
            lbTel7.Text = "6-"
            tien.Text = "6"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "7-" Then
            ' The "7" step in Klik8 and this "7-" step split one answer over two presses: 8 into
            ' tien, then 6 into een.
            lbTel7.Text = "8"
            een.Text = "6"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "10-" Then
            lbTel7.Text = "11"
            een.Text = "6"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "11" Then
            lbTel7.Text = "11-"
            tien.Text = "6"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "15-" Then
            lbTel7.Text = "16"
            een.Text = "6"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "19" Then
            lbTel7.Text = "19-"
            tien.Text = "6"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "32-" Then
            lbTel7.Text = "33"
            een.Text = "6"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "36-" Then
            lbTel7.Text = "37"
            een.Text = "6"
            goed2c.Visible = True
            goedx.Visible = True
        Else
            ' No line in this branch changes a counter. A wrong digit leaves the step where it
            ' was, so the same step can be answered again.
            fout1a.Visible = True
            fout1b.Visible = True
            fout1c.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Handler for the digit 7, with the same scheme as the digit 5.
    ''' </summary>
    Private Sub Klik7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik7.Click
        ' The tick shown is tied to the branch, not to the answer label. Here T3 gets goed1b,
        ' as "35" and "65" give T3 goed1b. Keep each label and tick pair together when editing
        ' a step.
        If lbTel2.Text = "25" Then
            lbTel2.Text = "26"
            T3.Text = "7"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "35" Then
            lbTel2.Text = "36"
            T3.Text = "7"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "65" Then
            lbTel2.Text = "66"
            T3.Text = "7"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "71" Then
            lbTel2.Text = "72"
            E2.Text = "7"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "79" Then
            lbTel2.Text = "80"
            somT3.Text = "7"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "21" Then
            lbTel3.Text = "22"
            tien1.Text = "7"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "83" Then
            lbTel3.Text = "84"
            tien2.Text = "7"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "2" Then
            lbTel4.Text = "3"
            ' For the first lbTel4 question, "1" takes 8 in Klik8 and "2" takes 7 here. These
            ' match tientallen3(0) = 8 and eenheden4(0) = 7, the entries for k = (1 - 1) \ 10 = 0.
            een1.Text = "7"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "6" Then
            ' lbTel4 jumps from "6" to "11", skipping the values 7 to 10.
            lbTel4.Text = "11"
            ' someen1 takes the same 7 that een1 took at "2", one step earlier in this ten.
            someen1.Text = "7"
            goed3a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "21" Then
            lbTel4.Text = "22"
            tien1.Text = "7"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "83" Then
            lbTel4.Text = "84"
            tien2.Text = "7"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "9" Then
            lbTel6.Text = "9-"
            tien.Text = "7"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "19" Then
            lbTel6.Text = "19-"
            tien.Text = "7"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "2-" Then
            lbTel7.Text = "3"
            een.Text = "7"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "9" Then
            lbTel7.Text = "9-"
            tien.Text = "7"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "14" Then
            lbTel7.Text = "14-"
            tien.Text = "7"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "14-" Then
            ' Two presses of 7 from "14" fill both digits. "14" goes to "14-" with tien = 7, then
            ' this branch matches "14-" and gives "15". Because the keys compare exact text, the
            ' two steps stay apart.
            lbTel7.Text = "15"
            een.Text = "7"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "20-" Then
            lbTel7.Text = "21"
            een.Text = "7"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "25-" Then
            lbTel7.Text = "26"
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
    ''' Handler for the digit 8, with the same scheme as the digit 5.
    ''' </summary>
    Private Sub Klik8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik8.Click
        If lbTel2.Text = "45" Then
            lbTel2.Text = "46"
            T3.Text = "8"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "85" Then
            lbTel2.Text = "86"
            T3.Text = "8"
            goed1b.Visible = True
            goedx.Visible = True
            '3
        ElseIf lbTel3.Text = "1" Then
            lbTel3.Text = "2"
            tien1.Text = "8"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "61" Then
            lbTel3.Text = "62"
            tien1.Text = "8"
            goed1a.Visible = True
            goedx.Visible = True
            '4
        ElseIf lbTel4.Text = "1" Then
            lbTel4.Text = "2"
            ' tien1 takes 8 both here and at "61". That fits tientallen3(0) = 8 and tientallen3(6)
            ' = 8, for k = 0 and k = (61 - 1) \ 10 = 6.
            tien1.Text = "8"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "61" Then
            lbTel4.Text = "62"
            tien1.Text = "8"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "72" Then
            lbTel4.Text = "73"
            een1.Text = "8"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "76" Then
            ' lbTel4 jumps from "76" to "81", the start of the next ten.
            lbTel4.Text = "81"
            someen1.Text = "8"
            goed3a.Visible = True
            goedx.Visible = True
            'TE 6
        ElseIf lbTel6.Text = "4" Then
            lbTel6.Text = "4-"
            tien.Text = "8"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "14" Then
            lbTel6.Text = "14-"
            tien.Text = "8"
            goed1c.Visible = True
            goedx.Visible = True
            'TE7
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
        ElseIf lbTel7.Text = "13-" Then
            ' Like the other "N-" steps of lbTel7, this writes een and shows goed2c rather than
            ' goed1c. Timer1500_Tick only loads the next Oef text after a goed2c tick.
            lbTel7.Text = "14"
            een.Text = "8"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "19-" Then
            lbTel7.Text = "20"
            een.Text = "8"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "24-" Then
            lbTel7.Text = "25"
            een.Text = "8"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "39-" Then
            ' This takes lbTel7 to "40". The goed2c tick then gives n = 0 + 40 with lbTel6 at "0",
            ' the last n for which Timer1500_Tick still loads an Oef control, since it checks n <=
            ' 40.
            lbTel7.Text = "40"
            een.Text = "8"
            goed2c.Visible = True
            goedx.Visible = True
        Else
            ' The four crosses show together whichever exercise is running, so every answer area
            ' gets a cross on a wrong digit.
            fout1a.Visible = True
            fout1b.Visible = True
            fout1c.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Handler for the digit 9, with the same scheme as the digit 5.
    ''' </summary>
    Private Sub Klik9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik9.Click
        If lbTel2.Text = "55" Then
            ' lbTel2 also takes 9 at "75". Both steps write T3, as all lbTel2 steps ending in 5 do
            ' in these handlers.
            lbTel2.Text = "56"
            T3.Text = "9"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "75" Then
            lbTel2.Text = "76"
            T3.Text = "9"
            goed1b.Visible = True
            goedx.Visible = True
            '3
        ElseIf lbTel3.Text = "31" Then
            lbTel3.Text = "32"
            ' lbTel3 and lbTel4 take 9 into tien1 at the same keys, "31" and "81". For "31", k =
            ' (31 - 1) \ 10 = 3 and tientallen3(3) = 9.
            tien1.Text = "9"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "81" Then
            lbTel3.Text = "82"
            tien1.Text = "9"
            goed1a.Visible = True
            goedx.Visible = True
            '4
        ElseIf lbTel4.Text = "31" Then
            lbTel4.Text = "32"
            tien1.Text = "9"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "81" Then
            lbTel4.Text = "82"
            tien1.Text = "9"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "92" Then
            lbTel4.Text = "93"
            ' This ones step of the lbTel4 question at "91" takes 9, which is eenheden4(9). The
            ' "96" branch below then ends the ten.
            een1.Text = "9"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "96" Then
            ' "96" to "100" is the last lbTel4 step here. No handler shown has an lbTel4 key of
            ' "100". From then on, a digit only counts if another counter matches; otherwise the
            ' crosses appear.
            lbTel4.Text = "100"
            someen1.Text = "9"
            goed3a.Visible = True
            goedx.Visible = True
            'tE6
        ElseIf lbTel6.Text = "7" Then
            lbTel6.Text = "7-"
            tien.Text = "9"
            goed1c.Visible = True
            goedx.Visible = True
            'TE7
        ElseIf lbTel7.Text = "5-" Then
            ' This finishes the lbTel7 exercise started at "5", whose tens digit Klik2 takes.
            lbTel7.Text = "6"
            een.Text = "9"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "26-" Then
            lbTel7.Text = "27"
            een.Text = "9"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "27-" Then
            ' Both "26-" and "27-" take 9, so 9 is the ones digit of two consecutive lbTel7
            ' questions, moving the counter to "27" and then "28".
            lbTel7.Text = "28"
            een.Text = "9"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "37-" Then
            lbTel7.Text = "38"
            een.Text = "9"
            goed2c.Visible = True
            goedx.Visible = True
        Else
            ' Reached when no key here matches, including a counter already at its einde value.
            ' The counter keeps its text, so the cross appears again on each further press.
            fout1a.Visible = True
            fout1b.Visible = True
            fout1c.Visible = True
            foutx.Visible = True
        End If
    End Sub
End Class
