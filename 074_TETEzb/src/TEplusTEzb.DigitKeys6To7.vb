' Digit keys 6 and 7 check the step counters lbTel1, lbTel2, lbTel4 and lbTel6, which the other
' digit handlers in this class also read and write. On a match, the key writes its digit into one
' answer label, moves the counter to a fixed next value and shows that field's right mark together
' with goedx. On no match, it shows every error mark and leaves all counters unchanged. Steps must
' therefore be entered in the order the counter values chain, often switching between keys, and a
' step that shows a goed3 mark jumps the counter ahead instead of adding one.
Partial Public Class TEplusTEzb
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' e3b and e3c get their 7 only in lbTel2 steps here. Every e3c write shows goed3b and jumps
    ''' the counter ahead.
    ''' </summary>
    Friend WithEvents e3c As System.Windows.Forms.Label
    Friend WithEvents e3b As System.Windows.Forms.Label
    ''' <summary>
    ''' Shown only by the lbTel2 steps that also fill e3c.
    ''' </summary>
    Friend WithEvents goed3b As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' The t labels take tens digits in lbTel4 steps and show goed1d. Each d label is filled two
    ''' steps before its e partner, for example t1d at "1" and t1e at "3".
    ''' </summary>
    Friend WithEvents t18d As System.Windows.Forms.Label
    Friend WithEvents t12d As System.Windows.Forms.Label
    Friend WithEvents t6e As System.Windows.Forms.Label
    Friend WithEvents t1e As System.Windows.Forms.Label
    Friend WithEvents t6d As System.Windows.Forms.Label
    Friend WithEvents t1d As System.Windows.Forms.Label
    ''' <summary>
    ''' Shown by the lbTel4 steps "4", "14", "124" and "134", each of which skips to the next group
    ''' of ten.
    ''' </summary>
    Friend WithEvents goed3d As System.Windows.Forms.PictureBox

    ''' <summary>
    ''' Handles a press of the 6 digit. Each counter label holds the current exercise step as text,
    ''' and only a step whose expected answer is 6 has a branch here. A matching step writes the
    ''' digit into its answer label, advances the counter and shows the matching correct-answer
    ''' picture.
    ''' </summary>
    Private Sub Klik6_Click(sender As System.Object, e As System.EventArgs) Handles Klik6.Click
        ' The counters are tested in a fixed order: lbTel1, then lbTel2, lbTel4 and lbTel6. Only
        ' the first match runs, so if two counters hold the same text (lbTel1 and lbTel4 can both
        ' be "1"), the earlier counter takes the press.
        If lbTel1.Text = "1" Then
            ' Example: from "1" this writes 6 into tien1 and moves to "2". The 5 handler's "2"
            ' branch then accepts a 5 and fills een1.
            lbTel1.Text = "2"
            tien1.Text = "6"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "62" Then
            ' Reached after the 3 handler's "61" branch writes 3 into tien1. The sequence 3 then 6
            ' fills tien1 and een1 in turn.
            lbTel1.Text = "63"
            een1.Text = "6"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "68" Then
            lbTel1.Text = "69"
            een4.Text = "6"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "124" Then
            ' Step "124" follows the 4 handler's "123" branch, which fills tien2. After this, the
            ' 4 handler's "125" branch fills tien3.
            lbTel1.Text = "125"
            een2.Text = "6"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "129" Then
            ' This een5 write shows goed1a rather than goed2a, as the een5 branches in the 3 and 5
            ' handlers also do.
            lbTel1.Text = "130"
            een5.Text = "6"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "22" Then
            lbTel2.Text = "23"
            e1a.Text = "6"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "26" Then
            lbTel2.Text = "27"
            e3a.Text = "6"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "28" Then
            lbTel2.Text = "29"
            e1b.Text = "6"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "45" Then
            lbTel2.Text = "46"
            ' t3a is also written at step "65". The same answer label serves several steps, and
            ' the later step overwrites it.
            t3a.Text = "6"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "47" Then
            lbTel2.Text = "48"
            t1b.Text = "6"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "50" Then
            ' Steps "49", "50" and "52" all take a 6. From "49", one 6 fills e2b and moves to
            ' "50", and the next 6 fills t3b.
            lbTel2.Text = "51"
            t3b.Text = "6"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "52" Then
            lbTel2.Text = "53"
            t3c.Text = "6"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "49" Then
            lbTel2.Text = "50"
            e2b.Text = "6"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "65" Then
            lbTel2.Text = "66"
            t3a.Text = "6"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "67" Then
            lbTel2.Text = "68"
            t1b.Text = "6"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "70" Then
            lbTel2.Text = "71"
            t3b.Text = "6"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "72" Then
            lbTel2.Text = "73"
            t3c.Text = "6"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "101" Then
            ' Step "101" is reached through the 7 handler's "93" branch, so this 6 follows a 7
            ' that jumped the counter.
            lbTel2.Text = "102"
            t1a.Text = "6"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "122" Then
            lbTel2.Text = "123"
            e1a.Text = "6"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "126" Then
            lbTel2.Text = "127"
            e3a.Text = "6"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "128" Then
            lbTel2.Text = "129"
            e1b.Text = "6"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "1" Then
            ' This step only runs while lbTel1 is not "1". From "1", the lbTel4 sequence
            ' alternates keys: 6 fills t1d, 3 fills e1d at "2", 6 fills t1e at "3", and 7 fills
            ' e1e at "4" and jumps to "11".
            lbTel4.Text = "2"
            t1d.Text = "6"
            goed1d.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "3" Then
            lbTel4.Text = "4"
            t1e.Text = "6"
            goed1d.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "171" Then
            lbTel4.Text = "172"
            t18d.Text = "6"
            goed1d.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "173" Then
            lbTel4.Text = "174"
            t18e.Text = "6"
            goed1d.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "82" Then
            ' In lbTel4, answers written to e labels show goed2d and answers written to t labels
            ' show goed1d.
            lbTel4.Text = "83"
            e9d.Text = "6"
            goed2d.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "182" Then
            lbTel4.Text = "183"
            e19d.Text = "6"
            goed2d.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "2" Then
            ' A trailing "-" means the tens digit of the shared tien/een pair is filled and this
            ' step now waits for the ones digit. The ones branches below accept only the "-" form,
            ' so a step without it never fills een.
            lbTel6.Text = "2-"
            tien.Text = "6"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "8" Then
            ' After this tens press, the 4 handler's "8-" branch accepts a 4 for een and moves the
            ' counter to "9".
            lbTel6.Text = "8-"
            tien.Text = "6"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "14" Then
            lbTel6.Text = "14-"
            tien.Text = "6"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "25" Then
            lbTel6.Text = "25-"
            tien.Text = "6"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "37" Then
            ' The 4 handler's "37-" branch then takes the units digit and moves the counter to
            ' "38".
            lbTel6.Text = "37-"
            tien.Text = "6"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "6-" Then
            ' This units step drops the dash and adds one, so "6-" becomes the plain value "7".
            lbTel6.Text = "7"
            een.Text = "6"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "20-" Then
            ' Each units press here writes the digit into een, which replaces the units digit from
            ' any earlier lbTel6 step.
            lbTel6.Text = "21"
            een.Text = "6"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "22-" Then
            lbTel6.Text = "23"
            een.Text = "6"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "30-" Then
            lbTel6.Text = "31"
            een.Text = "6"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "35-" Then
            lbTel6.Text = "36"
            een.Text = "6"
            goed2c.Visible = True
            goedx.Visible = True
        Else
            ' No step expects a 6, so every error picture is shown whichever counter is active. No
            ' counter changes, so the same press can be retried.
            fout1a.Visible = True
            fout1b.Visible = True
            fout1c.Visible = True
            fout1d.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Handles a press of the 7 digit. It follows the same scheme as the 6 handler: each counter's
    ''' text is matched against the steps whose answer is 7.
    ''' </summary>
    Private Sub Klik7_Click(sender As System.Object, e As System.EventArgs) Handles Klik7.Click
        ' This branch writes een6 but shows goed1a, and the "51" branch below does the same.
        If lbTel1.Text = "11" Then
            lbTel1.Text = "12"
            een6.Text = "7"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "13" Then
            ' The step that shows goed3a skips to the next group of ten, so "13" becomes "21".
            ' Later steps in lbTel1 have to be numbered from that jump.
            lbTel1.Text = "21"
            someen1.Text = "7"
            goed3a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "27" Then
            ' Example chain: 7 at "27" fills tien4, 4 at "28" fills een4, 4 at "29" fills een5,
            ' and 7 at "30" fills tien6.
            lbTel1.Text = "28"
            tien4.Text = "7"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "30" Then
            lbTel1.Text = "31"
            tien6.Text = "7"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "32" Then
            ' somtien1 takes its 7 here, and someen1 is filled on the following step "33" only if
            ' another handler accepts it.
            lbTel1.Text = "33"
            somtien1.Text = "7"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "51" Then
            lbTel1.Text = "52"
            een6.Text = "7"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "53" Then
            ' This step follows the 5 handler's "52" branch, which fills somtien1. After the jump
            ' to "61", the 3 handler fills tien1 and then the 6 handler fills een1.
            lbTel1.Text = "61"
            someen1.Text = "7"
            goed3a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "101" Then
            lbTel1.Text = "102"
            tien1.Text = "7"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "127" Then
            lbTel1.Text = "128"
            tien4.Text = "7"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "130" Then
            lbTel1.Text = "131"
            tien6.Text = "7"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "132" Then
            lbTel1.Text = "133"
            somtien1.Text = "7"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "11" Then
            ' Example: 5 at "10" fills t3b, 7 at "11" fills e3b, 5 at "12" fills t3c, and 7 at
            ' "13" fills e3c and jumps to "21".
            lbTel2.Text = "12"
            e3b.Text = "7"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "13" Then
            lbTel2.Text = "21"
            e3c.Text = "7"
            goed3b.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "71" Then
            lbTel2.Text = "72"
            e3b.Text = "7"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "73" Then
            lbTel2.Text = "81"
            e3c.Text = "7"
            goed3b.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "85" Then
            ' Reached after the 5 handler's "84" branch advances lbTel1. The counter is lbTel2, so
            ' it must already hold "85" through its own earlier steps.
            lbTel2.Text = "86"
            t3a.Text = "7"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "87" Then
            lbTel2.Text = "88"
            t1b.Text = "7"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "90" Then
            ' Steps "90" through "93" all take a 7. Four 7 presses in a row fill t3b, e3b, t3c and
            ' e3c, and the last press jumps the counter to "101".
            lbTel2.Text = "91"
            t3b.Text = "7"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "92" Then
            lbTel2.Text = "93"
            t3c.Text = "7"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "91" Then
            lbTel2.Text = "92"
            e3b.Text = "7"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "93" Then
            lbTel2.Text = "101"
            e3c.Text = "7"
            goed3b.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "111" Then
            lbTel2.Text = "112"
            e3b.Text = "7"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "113" Then
            lbTel2.Text = "121"
            e3c.Text = "7"
            goed3b.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "123" Then
            ' Step "123" is reached by the 6 handler's "122" branch, which fills e1a.
            lbTel2.Text = "124"
            t2a.Text = "7"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "131" Then
            lbTel2.Text = "132"
            e3b.Text = "7"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "133" Then
            ' "200" has no branch in either handler, so after this step a 6 or 7 press only counts
            ' if another counter matches.
            lbTel2.Text = "200"
            e3c.Text = "7"
            goed3b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "51" Then
            lbTel4.Text = "52"
            t6d.Text = "7"
            goed1d.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "53" Then
            lbTel4.Text = "54"
            t6e.Text = "7"
            goed1d.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "111" Then
            lbTel4.Text = "112"
            t12d.Text = "7"
            goed1d.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "113" Then
            lbTel4.Text = "114"
            t12e.Text = "7"
            goed1d.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "32" Then
            lbTel4.Text = "33"
            ' Example: 4 at "31" fills t4d, 7 at "32" fills e4d, and 4 at "33" fills t4e.
            e4d.Text = "7"
            goed2d.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "4" Then
            ' Like the other goed3 steps, this jumps to the next group of ten, so "4" becomes
            ' "11".
            lbTel4.Text = "11"
            e1e.Text = "7"
            goed3d.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "14" Then
            lbTel4.Text = "21"
            e2e.Text = "7"
            goed3d.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "124" Then
            ' The counter jumps to "131", which none of the 3 to 7 handlers tests.
            lbTel4.Text = "131"
            e13e.Text = "7"
            goed3d.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "134" Then
            ' From "141", the 5 handler's "141" branch accepts a 5 and fills t15d.
            lbTel4.Text = "141"
            e14e.Text = "7"
            goed3d.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "3" Then
            ' This tens press sets "3-". Among the 3 to 7 handlers, no branch tests "3-".
            lbTel6.Text = "3-"
            tien.Text = "7"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "11" Then
            lbTel6.Text = "11-"
            tien.Text = "7"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "12" Then
            lbTel6.Text = "12-"
            tien.Text = "7"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "21" Then
            lbTel6.Text = "21-"
            tien.Text = "7"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "27" Then
            lbTel6.Text = "27-"
            tien.Text = "7"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "1-" Then
            ' Example: 5 at "1" fills tien and sets "1-", 7 here fills een and sets "2", and 6 at
            ' "2" starts the next pair.
            lbTel6.Text = "2"
            een.Text = "7"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "11-" Then
            ' Four 7 presses go "11" to "11-" to "12" to "12-" to "13", alternately filling tien
            ' and een with 7.
            lbTel6.Text = "12"
            een.Text = "7"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "12-" Then
            lbTel6.Text = "13"
            een.Text = "7"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "15-" Then
            ' "15-" comes from a tens press in a handler other than these two, since neither one
            ' sets it.
            lbTel6.Text = "16"
            een.Text = "7"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "24-" Then
            lbTel6.Text = "25"
            een.Text = "7"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "31-" Then
            lbTel6.Text = "32"
            een.Text = "7"
            goed2c.Visible = True
            goedx.Visible = True
        Else
            ' These error pictures match the ones in the 6 handler. Neither handler ever hides a
            ' picture; both only set them visible.
            fout1a.Visible = True
            fout1b.Visible = True
            fout1c.Visible = True
            fout1d.Visible = True
            foutx.Visible = True
        End If
    End Sub
End Class
