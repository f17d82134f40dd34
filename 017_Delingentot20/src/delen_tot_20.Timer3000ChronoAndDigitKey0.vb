' Runs a step-by-step division drill on the form, using the labels lbTel1 to lbTel8 as step
' counters held as text, and each handler branches on their exact text. Timer3000_Tick fires once
' per start: it clears the right-answer feedback and, depending on lbTel6, writes the next
' division expression into one lab label, rebuilding the whole board for a second round at step
' 50. Klik0_Click treats a press as entering the digit 0: the first counter that is at a step
' expecting 0 moves on, "0" goes into that step's answer label, and a right mark appears; in every
' other state a wrong mark appears. tChrono_Tick adds one to Chrono on each tick and shows it in
' lbTijd1 while lbTel8 and p1 allow it.
Partial Public Class delen_tot_20
    Inherits System.Windows.Forms.Form

    Private Sub Timer3000_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3000.Tick

        ' Disabling the timer first means each start of Timer3000 runs this handler once, and the
        ' timer has to be enabled again for the next step.
        Timer3000.Enabled = False
        ' At step 31 control passes to Timer1000, and because no branch below matches 31, nothing
        ' else is written on that tick.
        If lbTel6.Text = "31" Then Timer1000.Enabled = True

        ' ElseIf clears only one feedback pair per tick, with goed1 checked before goed2, and both
        ' branches rebuild the raad0 prompt from tbNaam. The test lbTel6.Text <> 0 compares the
        ' text with the number 0, so at step 0 the feedback stays on screen.
        If goed1.Visible = True And lbTel6.Text <> 0 Then
            goed1.Visible = False
            raad1.Visible = False
            raad0.Text = "Begin je antwoord met de deler, " & tbNaam.Text & "."
        ElseIf goed2.Visible = True And lbTel6.Text <> 0 Then
            goed2.Visible = False
            raad2.Visible = False
            raad0.Text = "Begin je antwoord met de deler, " & tbNaam.Text & "."
        End If

        ' Each step from 2 to 15 fills exactly one label from lab2 to lab15, so the expressions
        ' appear one per tick; step 5, for example, writes "9 : 3" into lab5. Steps 1 and 16 have
        ' no branch here, and lab1 is written only at step 50.
        If lbTel6.Text = "2" Then
            lab2.Text = "8 : 4"
        ElseIf lbTel6.Text = "3" Then
            lab3.Text = "9 : 9"
        ElseIf lbTel6.Text = "4" Then
            lab4.Text = "7 : 1"
        ElseIf lbTel6.Text = "5" Then
            lab5.Text = "9 : 3"
        ElseIf lbTel6.Text = "6" Then
            lab6.Text = "3 : 3"
        ElseIf lbTel6.Text = "7" Then
            lab7.Text = "8 : 2"
        ElseIf lbTel6.Text = "8" Then
            lab8.Text = "4 : 2"
        ElseIf lbTel6.Text = "9" Then
            lab9.Text = "6 : 3"
        ElseIf lbTel6.Text = "10" Then
            lab10.Text = "5 : 5"
        ElseIf lbTel6.Text = "11" Then
            lab11.Text = "12 : 3"
        ElseIf lbTel6.Text = "12" Then
            lab12.Text = "12 : 2"
        ElseIf lbTel6.Text = "13" Then
            lab13.Text = "12 : 6"
        ElseIf lbTel6.Text = "14" Then
            lab14.Text = "12 : 4"
        ElseIf lbTel6.Text = "15" Then
            lab15.Text = "10 : 2"
        ElseIf lbTel6.Text = "50" Then
            lbTel6.Text = "16-"

            lab1.Text = "20 : 4"

            ' All twenty lab labels get the same back and fore colours, so each one starts the
            ' next round alike whatever colours it had before.
            lab1.BackColor = Color.LemonChiffon
            lab2.BackColor = Color.LemonChiffon
            lab3.BackColor = Color.LemonChiffon
            lab4.BackColor = Color.LemonChiffon
            lab5.BackColor = Color.LemonChiffon
            lab6.BackColor = Color.LemonChiffon
            lab7.BackColor = Color.LemonChiffon
            lab8.BackColor = Color.LemonChiffon
            lab9.BackColor = Color.LemonChiffon
            lab10.BackColor = Color.LemonChiffon
            lab11.BackColor = Color.LemonChiffon
            lab12.BackColor = Color.LemonChiffon
            lab13.BackColor = Color.LemonChiffon
            lab14.BackColor = Color.LemonChiffon
            lab15.BackColor = Color.LemonChiffon
            lab16.BackColor = Color.LemonChiffon
            lab17.BackColor = Color.LemonChiffon
            lab18.BackColor = Color.LemonChiffon
            lab19.BackColor = Color.LemonChiffon
            lab20.BackColor = Color.LemonChiffon

            lab1.ForeColor = Color.Blue
            lab2.ForeColor = Color.Blue
            lab3.ForeColor = Color.Blue
            lab4.ForeColor = Color.Blue
            lab5.ForeColor = Color.Blue
            lab6.ForeColor = Color.Blue
            lab7.ForeColor = Color.Blue
            lab8.ForeColor = Color.Blue
            lab9.ForeColor = Color.Blue
            lab10.ForeColor = Color.Blue
            lab11.ForeColor = Color.Blue
            lab12.ForeColor = Color.Blue
            lab13.ForeColor = Color.Blue
            lab14.ForeColor = Color.Blue
            lab15.ForeColor = Color.Blue
            lab16.ForeColor = Color.Blue
            lab17.ForeColor = Color.Blue
            lab18.ForeColor = Color.Blue
            lab19.ForeColor = Color.Blue
            lab20.ForeColor = Color.Blue

            ' The l labels get sixteen multiplication expressions, each with a product from 10 to
            ' 20; l9, for example, shows "2 x 10".
            l1.Text = "6 x 3"
            l2.Text = "9 x 2"
            l3.Text = "2 x 9"
            l4.Text = "4 x 4"
            l5.Text = "7 x 2"
            l6.Text = "3 x 6"
            l7.Text = "3 x 5"
            l8.Text = "2 x 8"
            l9.Text = "2 x 10"
            l10.Text = "8 x 2"
            l11.Text = "5 x 3"
            l12.Text = "2 x 7"
            l13.Text = "4 x 5"
            l14.Text = "2 x 5"
            l15.Text = "5 x 2"
            l16.Text = "5 x 4"

            ' lab2 to lab15 are emptied but lab1 keeps "20 : 4", so steps 17 to 30 can refill them
            ' one per tick, as in the first round.
            lab2.Text = ""
            lab3.Text = ""
            lab4.Text = ""
            lab5.Text = ""
            lab6.Text = ""
            lab7.Text = ""
            lab8.Text = ""
            lab9.Text = ""
            lab10.Text = ""
            lab11.Text = ""
            lab12.Text = ""
            lab13.Text = ""
            lab14.Text = ""
            lab15.Text = ""
        ElseIf lbTel6.Text = "17" Then
            lab2.Text = "10 : 5"
        ElseIf lbTel6.Text = "18" Then
            lab3.Text = "16 : 4"
        ElseIf lbTel6.Text = "19" Then
            lab4.Text = "16 : 2"
        ElseIf lbTel6.Text = "20" Then
            lab5.Text = "16 : 8"
        ElseIf lbTel6.Text = "21" Then
            lab6.Text = "14 : 7"
        ElseIf lbTel6.Text = "22" Then
            lab7.Text = "15 : 3"
        ElseIf lbTel6.Text = "23" Then
            lab8.Text = "18 : 6"
        ElseIf lbTel6.Text = "24" Then
            lab9.Text = "20 : 2"
        ElseIf lbTel6.Text = "25" Then
            lab10.Text = "15 : 5"
        ElseIf lbTel6.Text = "26" Then
            lab11.Text = "18 : 9"
        ElseIf lbTel6.Text = "27" Then
            lab12.Text = "14 : 2"
        ElseIf lbTel6.Text = "28" Then
            lab13.Text = "18 : 2"
        ElseIf lbTel6.Text = "29" Then
            lab14.Text = "20 : 5"
        ElseIf lbTel6.Text = "30" Then
            lab15.Text = "18 : 3"
        End If
    End Sub


    Private Sub tChrono_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tChrono.Tick

        ' Both tests compare text. lbTel8.Text > "0" is a string comparison, so "5" and "10" pass
        ' while "0" and empty text do not, and p1 must read exactly "2".
        If lbTel8.Text > "0" And p1.Text = "2" Then
            lbTijd1.Visible = True
            lbSec.Visible = True

            ' The label is written both before and after the increment, so at the end of the tick
            ' it shows the new count; a Chrono of 7 leaves the label at 8.
            lbTijd1.Text = Chrono
            Chrono = Chrono + 1

            lbTijd1.Text = Chrono
            info1a.Visible = False
        End If
    End Sub


    Private Sub Klik0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik0.Click

        ' The branches are tried in order and the first match wins, from lbTel1 down to lbTel8.
        ' Each matching branch moves its counter past the step, writes "0" into that step's field
        ' and shows one of goed1 to goed3 together with goedx.
        If lbTel1.Text = "32" Then
            lbTel1.Text = "33"
            prod1e.Text = "0"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "34" Then
            lbTel1.Text = "35"
            deeltal1e.Text = "0"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "52" Then
            lbTel1.Text = "53"
            prod1e.Text = "0"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "54" Then
            lbTel1.Text = "55"
            deeltal1e.Text = "0"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "32" Then
            lbTel2.Text = "33"
            prod1e.Text = "0"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "35" Then
            lbTel2.Text = "36"
            deeltal1be.Text = "0"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "52" Then
            lbTel2.Text = "53"
            prod1e.Text = "0"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "55" Then
            lbTel2.Text = "56"
            deeltal1be.Text = "0"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "22" Then
            lbTel3.Text = "23"
            deeltal0ce.Text = "0"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "26" Then
            lbTel3.Text = "27"
            deeltal1ce.Text = "0"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "31" Then
            lbTel3.Text = "32"
            deeltal2ce.Text = "0"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "43" Then
            lbTel4.Text = "44"
            deeltal1de.Text = "0"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "46" Then
            lbTel4.Text = "47"
            deeltal2de.Text = "0"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "52" Then
            lbTel4.Text = "53"
            prod1de.Text = "0"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "54" Then
            lbTel4.Text = "55"
            deeltal3de.Text = "0"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "60" Then
            lbTel4.Text = "61"
            prod2de.Text = "0"
            goed3.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "63" Then
            lbTel4.Text = "64"
            deeltal1de.Text = "0"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "66" Then
            lbTel4.Text = "67"
            deeltal2de.Text = "0"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "72" Then
            lbTel4.Text = "73"
            prod1de.Text = "0"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "74" Then
            lbTel4.Text = "75"
            deeltal3de.Text = "0"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "80" Then
            lbTel4.Text = "81"
            prod2de.Text = "0"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "83" Then
            lbTel5.Text = "84"
            deeltal1ee.Text = "0"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "88" Then
            lbTel5.Text = "89"
            prod1ee.Text = "0"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "90" Then
            lbTel5.Text = "91"
            deeltal2ee.Text = "0"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "96" Then
            ' Here the counter jumps from 96 straight to 101, skipping 97 to 100; step 116 below
            ' jumps to 121 in the same way.
            lbTel5.Text = "101"
            prod2ee.Text = "0"
            goed3.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "103" Then
            lbTel5.Text = "104"
            deeltal3ee.Text = "0"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "108" Then
            lbTel5.Text = "109"
            prod3ee.Text = "0"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "110" Then
            lbTel5.Text = "111"
            deeltal4ee.Text = "0"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "116" Then
            lbTel5.Text = "121"
            prod4ee.Text = "0"
            goed3.Visible = True
            goedx.Visible = True

        ElseIf lbTel7.Text = "32" Then
            lbTel7.Text = "41"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "91" Then
            lbTel7.Text = "101"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "231" Then
            lbTel7.Text = "241"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "262" Then
            lbTel7.Text = "271"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "382" Then
            lbTel7.Text = "391"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "9" Then
            lbTel8.Text = "10"
            verschil1c.Text = "0"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "15" Then
            lbTel8.Text = "16"
            verschil1c.Text = "0"
            goed3.Visible = True
            goedx.Visible = True
        Else
            fout1.Visible = True
            foutx.Visible = True
            Exit Sub
        End If

        ' The sound is gated on aan being visible. It plays only after a right answer, since the
        ' wrong branch leaves before it.
        If aan.Visible = True Then
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed3.wav"
        End If
    End Sub
End Class
