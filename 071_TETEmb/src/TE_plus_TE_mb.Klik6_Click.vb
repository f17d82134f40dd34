' Advances the exercise when the 6 button is pressed, with the lbTel label texts acting as
' per-group step counters shared with the 4 and 5 handlers of this form. A click finds the first
' counter whose text names a step that expects 6, writes 6 into that step's answer label, moves
' the counter to the next step's value and shows tick marks. If no counter matches, it shows every
' wrong mark instead. The next value is often one that the 4 or 5 handler tests, so these shared
' strings move the child between buttons.
Partial Public Class TE_plus_TE_mb
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Handles a click on the answer 6. Each lbTel label holds a step counter as text, and the
    ''' counters are tested in the order lbTel1, 2, 3, 4, 5, 6, 9. The first match wins, so each
    ''' click advances at most one step, even where one counter could match more than one branch.
    ''' </summary>
    Private Sub Klik6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik6.Click

        ' The tests compare strings exactly, so "01" or "1 " would not match "1". A counter must
        ' be written back in exactly these forms.
        If lbTel1.Text = "1" Then
            lbTel1.Text = "2"
            t1.Text = "6"
            goed1a.Visible = True
            ' goedX refers to the goedx field, because Visual Basic names are not case-sensitive.
            ' Marker pictures are only ever made visible in this handler.
            goedX.Visible = True
        ElseIf lbTel1.Text = "22" Then
            ' Worked example: at "21" the 4 handler writes t1 = 4 and sets "22", and this branch
            ' then puts 6 in e1, so 46 is built across two buttons.
            lbTel1.Text = "23"
            e1.Text = "6"
            goed2a.Visible = True
            goedX.Visible = True
        ElseIf lbTel1.Text = "28" Then
            lbTel1.Text = "29"
            som1b.Text = "6"
            goed2a.Visible = True
            goedX.Visible = True
        ElseIf lbTel1.Text = "102" Then
            ' The same pairing with the 5 handler: "101" writes t1 = 5 and sets "102", and this
            ' branch then writes e1 = 6, giving 56.
            lbTel1.Text = "103"
            e1.Text = "6"
            goed2a.Visible = True
            goedX.Visible = True
        ElseIf lbTel1.Text = "108" Then
            ' After som1b gets 6 here, the 5 handler takes "109" (spl1 = 5) and the 4 handler
            ' takes "110" (spl2 = 4), so the three buttons must be pressed in the order 6, 5, 4.
            lbTel1.Text = "109"
            som1b.Text = "6"
            goed2a.Visible = True
            goedX.Visible = True
        ElseIf lbTel1.Text = "50" Then
            lbTel1.Text = "51"
            spl2.Text = "6"
            goed2a.Visible = True
            goedX.Visible = True
        ElseIf lbTel1.Text = "67" Then
            lbTel1.Text = "68"
            som1a.Text = "6"
            goed1a.Visible = True
            goedX.Visible = True
        ElseIf lbTel2.Text = "7" Then
            ' som2a gets 6 with goed1a, and the 4 handler's "8" branch then fills som2b with 4.
            lbTel2.Text = "8"
            som2a.Text = "6"
            goed1a.Visible = True
            goedX.Visible = True
        ElseIf lbTel2.Text = "11" Then
            lbTel2.Text = "12"
            som3a.Text = "6"
            goed1a.Visible = True
            goedX.Visible = True
        ElseIf lbTel2.Text = "81" Then
            ' At "81", t1 gets 6 and the counter becomes "82", which the 5 handler takes next to
            ' write e1 = 5.
            lbTel2.Text = "82"
            t1.Text = "6"
            goed1a.Visible = True
            goedX.Visible = True
        ElseIf lbTel2.Text = "62" Then
            ' The 5 handler reaches "62" by writing t1 = 5 at "61", so this branch completes the
            ' t1/e1 pair as 5 and 6.
            lbTel2.Text = "63"
            e1.Text = "6"
            goed2a.Visible = True
            goedX.Visible = True
        ElseIf lbTel2.Text = "142" Then
            lbTel2.Text = "143"
            e1.Text = "6"
            goed2a.Visible = True
            goedX.Visible = True
        ElseIf lbTel2.Text = "64" Then
            ' After e2 gets 6, the 4 handler's "65" branch writes stap1a = 4.
            lbTel2.Text = "65"
            e2.Text = "6"
            goed2a.Visible = True
            goedX.Visible = True
        ElseIf lbTel2.Text = "107" Then
            lbTel2.Text = "108"
            som2a.Text = "6"
            goed1a.Visible = True
            goedX.Visible = True
        ElseIf lbTel2.Text = "68" Then
            ' Once som2b holds 6, two presses of 4 ("69", then "70") fill spl1 and spl3.
            lbTel2.Text = "69"
            som2b.Text = "6"
            goed2a.Visible = True
            goedX.Visible = True
        ElseIf lbTel2.Text = "148" Then
            ' This follows the same chain as "68", but the 5 handler's "149" and "150" branches
            ' fill spl1 and spl3 with 5.
            lbTel2.Text = "149"
            som2b.Text = "6"
            goed2a.Visible = True
            goedX.Visible = True
        ElseIf lbTel2.Text = "111" Then
            ' After this 6, the 5 handler's "112" branch writes som3b and jumps lbTel2 to "121".
            lbTel2.Text = "112"
            som3a.Text = "6"
            goed1a.Visible = True
            goedX.Visible = True

        ElseIf lbTel3.Text = "7" Then
            ' The 4 handler reaches "7" by writing e1b = 4 at "6". Here e2b gets 6.
            lbTel3.Text = "8"
            e2b.Text = "6"
            goed1b.Visible = True
            goedX.Visible = True
        ElseIf lbTel3.Text = "23" Then
            lbTel3.Text = "24"
            t3a.Text = "6"
            goed1b.Visible = True
            goedX.Visible = True
        ElseIf lbTel3.Text = "83" Then
            lbTel3.Text = "84"
            t3a.Text = "6"
            goed1b.Visible = True
            goedX.Visible = True
        ElseIf lbTel3.Text = "104" Then
            lbTel3.Text = "105"
            e3a.Text = "6"
            goed2b.Visible = True
            goedX.Visible = True
        ElseIf lbTel3.Text = "25" Then
            ' Unlike most branches, this one and the 85, 106 and 50 branches below show goed1b or
            ' goed2b but leave goedX as it is.
            lbTel3.Text = "26"
            t1b.Text = "6"
            goed1b.Visible = True
        ElseIf lbTel3.Text = "85" Then
            lbTel3.Text = "86"
            t1b.Text = "6"
            goed1b.Visible = True
        ElseIf lbTel3.Text = "106" Then
            ' Next, the 4 handler's "107" branch writes e2b = 4 and shows goedx.
            lbTel3.Text = "107"
            e1b.Text = "6"
            goed2b.Visible = True
        ElseIf lbTel3.Text = "48" Then
            ' This branch and the "50" branch write into t3b and t1c yet show goed2b, so each
            ' branch picks its own tick, and the branch must be checked before a mark is changed.
            lbTel3.Text = "49"
            t3b.Text = "6"
            goed2b.Visible = True
            goedX.Visible = True
        ElseIf lbTel3.Text = "50" Then
            lbTel3.Text = "51"
            t1c.Text = "6"
            goed2b.Visible = True
        ElseIf lbTel3.Text = "53" Then
            lbTel3.Text = "54"
            t3c.Text = "6"
            goed1b.Visible = True
            goedX.Visible = True
        ElseIf lbTel3.Text = "55" Then
            lbTel3.Text = "56"
            t3d.Text = "6"
            goed1b.Visible = True
            goedX.Visible = True

        ElseIf lbTel4.Text = "121" Then
            lbTel4.Text = "122"
            t2a.Text = "6"
            goed1b.Visible = True
            goedX.Visible = True
        ElseIf lbTel4.Text = "181" Then
            lbTel4.Text = "182"
            t2a.Text = "6"
            goed1b.Visible = True
            goedX.Visible = True
        ElseIf lbTel4.Text = "163" Then
            ' Trace from "163": four presses of 6 move the counter to "167", one step per click
            ' because the ElseIf stops at the first match. A 5 in the 5 handler then gives "168",
            ' and a final 6 gives "169".
            lbTel4.Text = "164"
            t3a.Text = "6"
            goed1b.Visible = True
            goedX.Visible = True
        ElseIf lbTel4.Text = "84" Then
            lbTel4.Text = "85"
            e3a.Text = "6"
            goed2b.Visible = True
            goedX.Visible = True
        ElseIf lbTel4.Text = "164" Then
            lbTel4.Text = "165"
            e3a.Text = "6"
            goed2b.Visible = True
            goedX.Visible = True
        ElseIf lbTel4.Text = "165" Then
            lbTel4.Text = "166"
            t1b.Text = "6"
            goed1b.Visible = True
        ElseIf lbTel4.Text = "86" Then
            ' After e1b gets 6, the 4 handler's "87" branch writes e2b = 4.
            lbTel4.Text = "87"
            e1b.Text = "6"
            goed2b.Visible = True
        ElseIf lbTel4.Text = "166" Then
            lbTel4.Text = "167"
            e1b.Text = "6"
            goed2b.Visible = True
        ElseIf lbTel4.Text = "168" Then
            lbTel4.Text = "169"
            t3b.Text = "6"
            goed2b.Visible = True
            goedX.Visible = True
        ElseIf lbTel4.Text = "170" Then
            lbTel4.Text = "171"
            t3d.Text = "6"
            goed2b.Visible = True
            goedX.Visible = True

        ElseIf lbTel5.Text = "72" Then
            lbTel5.Text = "73"
            fase2a.Text = "6"
            goed2c.Visible = True
            goedX.Visible = True
        ElseIf lbTel5.Text = "92" Then
            lbTel5.Text = "93"
            fase2a.Text = "6"
            goed2c.Visible = True
            goedX.Visible = True
        ElseIf lbTel5.Text = "13" Then
            ' lbTel5 takes 5 at "11" (fase1a) and 4 at "12" (fase2a) in the other handlers, then 6
            ' here at "13" for fase1b.
            lbTel5.Text = "14"
            fase1b.Text = "6"
            goed1c.Visible = True
            goedX.Visible = True
        ElseIf lbTel5.Text = "53" Then
            lbTel5.Text = "54"
            fase1b.Text = "6"
            goed1c.Visible = True
            goedX.Visible = True
        ElseIf lbTel5.Text = "15" Then
            lbTel5.Text = "16"
            fase1c.Text = "6"
            goed1c.Visible = True
            goedX.Visible = True
        ElseIf lbTel5.Text = "55" Then
            lbTel5.Text = "56"
            fase1c.Text = "6"
            goed1c.Visible = True
            goedX.Visible = True
        ElseIf lbTel5.Text = "36" Then
            lbTel5.Text = "41"
            fase2c.Text = "6"
            goed3c.Visible = True
            goedX.Visible = True

        ElseIf lbTel6.Text = "21" Then
            ' lbTel6 alternates buttons here: 6 at "21" fills fase1a, the 5 handler's "22" fills
            ' fase2a, and 6 at "23" fills fase1c. The steps from "51" to "53" repeat this with the
            ' same digits.
            lbTel6.Text = "22"
            fase1a.Text = "6"
            goed1c.Visible = True
            goedX.Visible = True
        ElseIf lbTel6.Text = "51" Then
            lbTel6.Text = "52"
            fase1a.Text = "6"
            goed1c.Visible = True
            goedX.Visible = True
        ElseIf lbTel6.Text = "91" Then
            ' The 4 handler's "84" branch leads to "91". From here three presses of 6 fill fase1a,
            ' fase2a and fase1c.
            lbTel6.Text = "92"
            fase1a.Text = "6"
            goed1c.Visible = True
            goedX.Visible = True
        ElseIf lbTel6.Text = "72" Then
            lbTel6.Text = "73"
            fase2a.Text = "6"
            goed2c.Visible = True
            goedX.Visible = True
        ElseIf lbTel6.Text = "92" Then
            lbTel6.Text = "93"
            fase2a.Text = "6"
            goed2c.Visible = True
            goedX.Visible = True
        ElseIf lbTel6.Text = "23" Then
            lbTel6.Text = "24"
            fase1c.Text = "6"
            goed1c.Visible = True
            goedX.Visible = True
        ElseIf lbTel6.Text = "53" Then
            lbTel6.Text = "54"
            fase1c.Text = "6"
            goed1c.Visible = True
            goedX.Visible = True
        ElseIf lbTel6.Text = "93" Then
            lbTel6.Text = "94"
            fase1c.Text = "6"
            goed1c.Visible = True
            goedX.Visible = True
        ElseIf lbTel6.Text = "34" Then
            lbTel6.Text = "41"
            fase2c.Text = "6"
            goed3c.Visible = True
            goedX.Visible = True

        ElseIf lbTel9.Text = "1" Then
            ' Worked example: 6 goes into tien and the counter becomes "1-". The 5 handler's "1-"
            ' branch then writes Een = 5 and sets "2", so the number entered is 65.
            lbTel9.Text = "1-"
            tien.Text = "6"
            goed1d.Visible = True
            goedX.Visible = True
        ElseIf lbTel9.Text = "4" Then
            lbTel9.Text = "4-"
            tien.Text = "6"
            goed1d.Visible = True
            goedX.Visible = True
        ElseIf lbTel9.Text = "24" Then
            lbTel9.Text = "24-"
            tien.Text = "6"
            goed1d.Visible = True
            goedX.Visible = True
        ElseIf lbTel9.Text = "29" Then
            ' The 4 handler's "29-" branch follows, writing Een = 4 and moving the counter to
            ' "30".
            lbTel9.Text = "29-"
            tien.Text = "6"
            goed1d.Visible = True
            goedX.Visible = True


        Else
            ' No counter or answer label changes, so the child can press a different digit at the
            ' same step.
            fout1a.Visible = True
            fout1b.Visible = True
            fout1c.Visible = True
            fout1d.Visible = True
            foutX.Visible = True
            Exit Sub

        End If
        ' aan being visible acts as the sound switch. The file is set after a right answer only
        ' (a wrong one leaves the Sub first). Assigning URL hands the player a fixed absolute
        ' path, so the sound depends on that file existing at that location.
        If aan.Visible = True Then audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed3.wav"


    End Sub

End Class
