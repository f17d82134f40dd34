' Handles a click on the "5" key of a step-by-step addition exercise, where the current step is
' kept only as text in the counter labels lbTel1 to lbTel6. The handler checks those counters in
' order, lbTel1 first and lbTel6 last, and acts on the first value it recognises. That action
' either writes "5" into the blank for that step and moves the counter on, or, for a few steps,
' shows a hint addressed to the pupil by the name in tbNaam. If no counter matches, error marks
' appear and the handler exits early, so the closing sound block runs only after a recognised
' step.
Partial Public Class plus_tot_20_zb
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Counter values are compared as exact strings, so "50" and "50-" are different states.
    ''' Because the chain is a single If/ElseIf, a recognised value in an earlier counter takes
    ''' precedence over any value in a later one. For example, if lbTel1 is "4" and lbTel2 is "1",
    ''' this click serves lbTel1's step and leaves lbTel2 untouched.
    ''' </summary>
    Private Sub Klik5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik5.Click

        ' Step "2" of the first counter fills termE1a1 with 5 and moves to step "3". It also shows
        ' the tick goed2a and the three purple markers paars1 to paars3 alongside it.
        If lbTel1.Text = "2" Then
            lbTel1.Text = "3"
            termE1a1.Text = "5"
            goed2a.Visible = True
            paars1.Visible = True
            paars2.Visible = True
            paars3.Visible = True


        ElseIf lbTel1.Text = "4" Then
            lbTel1.Text = "5"
            term1b1.Text = "5"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "43" Then
            lbTel1.Text = "44"
            term1a2.Text = "5"
            goed1a.Visible = True

        ElseIf lbTel1.Text = "44" Then
            ' The hint branch hides the tick and raad4, then tells the pupil by name that their
            ' answer also works, but that here the units go with the ten. The counter stays at
            ' "44", so the pupil remains on this step.
            goed2a.Visible = False
            raad4.Visible = False
            raad0.Text = "Dat kan ook, " + tbNaam.Text + " !"
            raad0b.Text = "Maar hier nemen we de eenheden bij de tien."

        ElseIf lbTel1.Text = "45" Then
            ' Step "45" shows five boxes, Geel5 to Geel9, and colours them magenta, one box for
            ' each unit of the 5 just entered. It also hides all five purple markers, including
            ' paars4 and paars5, which the step "2" branch does not show.
            lbTel1.Text = "46"
            term1b2.Text = "5"
            goed1a.Visible = True
            Geel9.Visible = True
            Geel8.Visible = True
            Geel7.Visible = True
            Geel6.Visible = True
            Geel5.Visible = True
            Geel9.BackColor = Color.Magenta
            Geel8.BackColor = Color.Magenta
            Geel7.BackColor = Color.Magenta
            Geel6.BackColor = Color.Magenta
            Geel5.BackColor = Color.Magenta
            paars1.Visible = False
            paars2.Visible = False
            paars3.Visible = False
            paars4.Visible = False
            paars5.Visible = False
            goedx.Visible = True

        ElseIf lbTel1.Text = "76" Then
            ' Steps "76" and "86" differ only in their counter values and both fill som1b. The
            ' follow-up steps "78" and "88" jump ahead by three, for example from 78 to 81, so
            ' values 79, 80, 89 and 90 are never produced by this handler.
            lbTel1.Text = "77"
            som1b.Text = "5"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "78" Then
            lbTel1.Text = "81"
            somE1a1.Text = "5"
            goed3a.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "86" Then
            lbTel1.Text = "87"
            som1b.Text = "5"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "88" Then
            lbTel1.Text = "91"
            somE1a1.Text = "5"
            goed3a.Visible = True
            goedx.Visible = True


        ElseIf lbTel2.Text = "1" Then
            lbTel2.Text = "2"
            term1a2.Text = "5"
            termT1a1.Text = "?"
            goed1a.Visible = True
            paars1.Visible = True
            paars2.Visible = True
            paars3.Visible = True

        ElseIf lbTel2.Text = "5" Then
            goed1a.Visible = False
            raad4.Visible = False
            raad0.Text = "Dat kan ook, " + tbNaam.Text + " !"
            raad0b.Text = "Maar hier nemen we de eenheden bij de tien."

        ElseIf lbTel2.Text = "6" Then
            ' Step "6" is the lbTel2 counterpart of lbTel1 step "45", but it highlights Geel4 to
            ' Geel8 instead of Geel5 to Geel9. That is still five magenta boxes, one position
            ' lower.
            lbTel2.Text = "7"
            term1b2.Text = "5"
            goed2a.Visible = True
            Geel8.Visible = True
            Geel7.Visible = True
            Geel6.Visible = True
            Geel5.Visible = True
            Geel4.Visible = True
            Geel8.BackColor = Color.Magenta
            Geel7.BackColor = Color.Magenta
            Geel6.BackColor = Color.Magenta
            Geel5.BackColor = Color.Magenta
            Geel4.BackColor = Color.Magenta
            goedx.Visible = True

        ElseIf lbTel2.Text = "41" Then
            lbTel2.Text = "42"
            term1a2.Text = "5"
            goed1a.Visible = True
            paars1.Visible = True
            paars2.Visible = True
            paars3.Visible = True
            paars4.Visible = True

        ElseIf lbTel2.Text = "45" Then
            goed1a.Visible = False
            raad4.Visible = False
            raad0.Text = "Dat kan ook, " + tbNaam.Text + " !"
            raad0b.Text = "Maar hier nemen we de eenheden bij de tien."

        ElseIf lbTel2.Text = "46" Then
            lbTel2.Text = "47"
            term1b2.Text = "5"
            goed2a.Visible = True
            Geel9.Visible = True
            Geel8.Visible = True
            Geel7.Visible = True
            Geel6.Visible = True
            Geel5.Visible = True
            Geel9.BackColor = Color.Magenta
            Geel8.BackColor = Color.Magenta
            Geel7.BackColor = Color.Magenta
            Geel6.BackColor = Color.Magenta
            Geel5.BackColor = Color.Magenta
            goedx.Visible = True

        ElseIf lbTel2.Text = "77" Then
            ' These steps mirror lbTel1 steps "76"/"78" and "86"/"88", except that they show
            ' goed1a instead of goed2a. They also jump ahead the same way, for example from 79 to
            ' 81.
            lbTel2.Text = "78"
            som1b.Text = "5"
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "79" Then
            lbTel2.Text = "81"
            somE1a1.Text = "5"
            goed3a.Visible = True
            goedx.Visible = True


        ElseIf lbTel2.Text = "87" Then
            lbTel2.Text = "88"
            som1b.Text = "5"
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "89" Then
            lbTel2.Text = "91"
            somE1a1.Text = "5"
            goed3a.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "2" Then
            ' This step hides spl53 and fills splits2a1, the first place where this handler fills
            ' a splits field.
            lbTel3.Text = "3"
            spl53.Visible = False
            splits2a1.Text = "5"
            goed2b.Visible = True
            goedx.Visible = True


        ElseIf lbTel3.Text = "4" Then
            lbTel3.Text = "5"
            term2a1.Text = "5"
            goed2b.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "10" Then
            lbTel3.Text = "11"
            termE2a1.Text = "5"
            goed3b.Visible = True
            ' At this step the message shows the finished sum and why it works: only the units are
            ' added, 5 + 3 = 8, and the ten carries over unchanged to give 18.
            raad0.Text = "Proficiat ! ...    15 + 3 = 18, want 5 + 3 = 8"
            goedx.Visible = True

        ElseIf lbTel3.Text = "44" Then
            goed2b.Visible = False
            raad4.Visible = False
            raad0.Text = "Dat kan ook, " + tbNaam.Text + " !"
            raad0b.Text = "Maar hier nemen we de eenheden bij de tien."

        ElseIf lbTel3.Text = "43" Then
            lbTel3.Text = "44"
            splits2a2.Text = "5"
            goed1b.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "45" Then
            lbTel3.Text = "46"
            term2a2.Text = "5"
            goed1b.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "49" Then
            ' The counter is set to "50-" with a trailing dash, and no branch here tests for that
            ' value. A later 5 click in that state therefore falls through to the lbTel4, lbTel5
            ' and lbTel6 tests, and ends in the error branch if none of them match either.
            lbTel3.Text = "50-"
            term2a5.Text = "5"
            goed1b.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "44" Then
            goed2b.Visible = False
            raad4.Visible = False
            raad0.Text = "Dat kan ook, " + tbNaam.Text + " !"
            raad0b.Text = "Maar hier nemen we de eenheden bij de tien."

        ElseIf lbTel4.Text = "43" Then
            lbTel4.Text = "44"
            term2b3.Text = "5"
            goed1b.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "45" Then
            lbTel4.Text = "46"
            term2a2.Text = "5"
            goed1b.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "50" Then
            lbTel4.Text = "51"
            term2b4.Text = "5"
            goed3b.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "26" Then
            lbTel4.Text = "27"
            som2a1.Text = "5"
            goed2b.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "28" Then
            lbTel4.Text = "29"
            somE2a1.Text = "5"
            goed2b.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "61" Then
            ' Each of these ten "first" steps of lbTel5 (61, 91, 151, and so on) fills term3a1
            ' with 5 and moves the counter up by one. Each one shows only goed1c, without goedx.
            lbTel5.Text = "62"
            term3a1.Text = "5"
            goed1c.Visible = True

        ElseIf lbTel5.Text = "91" Then
            lbTel5.Text = "92"
            term3a1.Text = "5"
            goed1c.Visible = True

        ElseIf lbTel5.Text = "151" Then
            lbTel5.Text = "152"
            term3a1.Text = "5"
            goed1c.Visible = True

        ElseIf lbTel5.Text = "211" Then
            lbTel5.Text = "212"
            term3a1.Text = "5"
            goed1c.Visible = True

        ElseIf lbTel5.Text = "221" Then
            lbTel5.Text = "222"
            term3a1.Text = "5"
            goed1c.Visible = True

        ElseIf lbTel5.Text = "261" Then
            lbTel5.Text = "262"
            term3a1.Text = "5"
            goed1c.Visible = True

        ElseIf lbTel5.Text = "271" Then
            lbTel5.Text = "272"
            term3a1.Text = "5"
            goed1c.Visible = True

        ElseIf lbTel5.Text = "281" Then
            lbTel5.Text = "282"
            term3a1.Text = "5"
            goed1c.Visible = True

        ElseIf lbTel5.Text = "361" Then
            lbTel5.Text = "362"
            term3a1.Text = "5"
            goed1c.Visible = True

        ElseIf lbTel5.Text = "371" Then
            lbTel5.Text = "372"
            term3a1.Text = "5"
            goed1c.Visible = True

        ElseIf lbTel5.Text = "62" And term3a1.Text = "1" Then
            lbTel5.Text = "63"
            term3a2.Text = "5"
            goed2c.Visible = True

        ElseIf lbTel5.Text = "92" And term3a1.Text = "1" Then
            lbTel5.Text = "93"
            term3a2.Text = "5"
            goed2c.Visible = True

        ElseIf lbTel5.Text = "152" And term3a1.Text = "4" Then
            lbTel5.Text = "153"
            term3a2.Text = "5"
            goed2c.Visible = True

        ElseIf lbTel5.Text = "212" And term3a1.Text = "4" Then
            lbTel5.Text = "213"
            term3a2.Text = "5"
            goed2c.Visible = True

        ElseIf lbTel5.Text = "222" And term3a1.Text = "4" Then
            lbTel5.Text = "223"
            term3a2.Text = "5"
            goed2c.Visible = True


        ElseIf lbTel5.Text = "262" And term3a1.Text = "2" Then
            lbTel5.Text = "263"
            term3a2.Text = "5"
            goed2c.Visible = True

        ElseIf lbTel5.Text = "272" And term3a1.Text = "3" Then
            lbTel5.Text = "273"
            term3a2.Text = "5"
            goed2c.Visible = True

        ElseIf lbTel5.Text = "282" And term3a1.Text = "2" Then
            lbTel5.Text = "283"
            term3a2.Text = "5"
            goed2c.Visible = True

        ElseIf lbTel5.Text = "362" And term3a1.Text = "3" Then
            lbTel5.Text = "363"
            term3a2.Text = "5"
            goed2c.Visible = True

        ElseIf lbTel5.Text = "372" And term3a1.Text = "3" Then
            lbTel5.Text = "373"
            term3a2.Text = "5"
            goed2c.Visible = True


        ElseIf lbTel5.Text = "103" Then
            ' At steps ending in 3 (103, 123, …, 343), som3a1 is filled and the counter moves up
            ' by one. The matching steps ending in 8 then jump to the next
            ' multiple-of-ten-plus-one.
            lbTel5.Text = "104"
            som3a1.Text = "5"
            goed1c.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "108" Then
            ' At steps ending in 8, somE3a1 is filled and one v label is set to "15". The label is
            ' chosen by the step's middle digits: 108 sets v11, 128 sets v13, and 348 sets v35.
            ' The counter then jumps, for example from 108 to 111.
            lbTel5.Text = "111"
            somE3a1.Text = "5"
            v11.Text = "15"
            goed3c.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "123" Then
            lbTel5.Text = "124"
            som3a1.Text = "5"
            goed1c.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "128" Then
            lbTel5.Text = "131"
            somE3a1.Text = "5"
            v13.Text = "15"
            goed3c.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "133" Then
            lbTel5.Text = "134"
            som3a1.Text = "5"
            goed1c.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "138" Then
            lbTel5.Text = "141"
            somE3a1.Text = "5"
            v14.Text = "15"
            goed3c.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "143" Then
            lbTel5.Text = "144"
            som3a1.Text = "5"
            goed1c.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "148" Then
            lbTel5.Text = "151"
            somE3a1.Text = "5"
            v15.Text = "15"
            goed3c.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "323" Then
            lbTel5.Text = "324"
            som3a1.Text = "5"
            goed1c.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "328" Then
            lbTel5.Text = "331"
            somE3a1.Text = "5"
            v33.Text = "15"
            goed3c.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "343" Then
            lbTel5.Text = "344"
            som3a1.Text = "5"
            goed1c.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "348" Then
            lbTel5.Text = "351"
            somE3a1.Text = "5"
            v35.Text = "15"
            goed3c.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "95" Then
            ' These steps fill termE3a1. Like the term3a1 steps, they show only goed1c and advance
            ' the counter by one.
            lbTel5.Text = "96"
            termE3a1.Text = "5"
            goed1c.Visible = True

        ElseIf lbTel5.Text = "215" Then
            lbTel5.Text = "216"
            termE3a1.Text = "5"
            goed1c.Visible = True

        ElseIf lbTel5.Text = "225" Then
            lbTel5.Text = "226"
            termE3a1.Text = "5"
            goed1c.Visible = True

        ElseIf lbTel5.Text = "275" Then
            lbTel5.Text = "276"
            termE3a1.Text = "5"
            goed1c.Visible = True

        ElseIf lbTel5.Text = "285" Then
            lbTel5.Text = "286"
            termE3a1.Text = "5"
            goed1c.Visible = True

        ElseIf lbTel5.Text = "375" Then
            lbTel5.Text = "376"
            termE3a1.Text = "5"
            goed1c.Visible = True

        ElseIf lbTel5.Text = "66" Then
            ' These steps fill termE3a2, the second blank at this stage, and show goed2c.
            lbTel5.Text = "67"
            termE3a2.Text = "5"
            goed2c.Visible = True

        ElseIf lbTel5.Text = "156" Then
            lbTel5.Text = "157"
            termE3a2.Text = "5"
            goed2c.Visible = True

        ElseIf lbTel5.Text = "266" Then
            lbTel5.Text = "267"
            termE3a2.Text = "5"
            goed2c.Visible = True

        ElseIf lbTel5.Text = "366" Then
            lbTel5.Text = "367"
            termE3a2.Text = "5"
            goed2c.Visible = True

        ElseIf lbTel6.Text = "11-" Then
            ' lbTel6 states carry a trailing dash, such as "11-", and advance to the plain number,
            ' here "12". Each fills somE3b1 and sets the same v label that the matching lbTel5
            ' step ending in 8 sets, here v11.
            lbTel6.Text = "12"
            somE3b1.Text = "5"
            v11.Text = "15"
            goed2c.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "13-" Then
            lbTel6.Text = "14"
            somE3b1.Text = "5"
            v13.Text = "15"
            goed2c.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "14-" Then
            lbTel6.Text = "15"
            somE3b1.Text = "5"
            v14.Text = "15"
            goed2c.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "15-" Then
            lbTel6.Text = "16"
            somE3b1.Text = "5"
            v15.Text = "15"
            goed2c.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "33-" Then
            lbTel6.Text = "34"
            somE3b1.Text = "5"
            v33.Text = "15"
            goed2c.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "35-" Then
            lbTel6.Text = "36"
            somE3b1.Text = "5"
            v35.Text = "15"
            goed2c.Visible = True
            goedx.Visible = True

        Else
            ' When no counter matches, all four error marks are shown. Exit Sub then skips the
            ' success sound below, so a wrong key never plays it.
            fout1a.Visible = True
            fout1b.Visible = True
            fout1c.Visible = True
            foutx.Visible = True
            Exit Sub
        End If

        If aan.Visible = True Then
            ' This runs after every branch but the Else, hints included, and is gated only on
            ' aan being visible. Setting URL on the Windows Media Player control loads the file, and with
            ' the control's default autoStart it starts playing straight away.
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed2.wav"
        End If


    End Sub

End Class
