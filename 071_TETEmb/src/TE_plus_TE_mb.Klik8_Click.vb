' Checks a press of the 8 answer button against the pupil's progress through a multi-step
' exercise, where progress is kept as text in the counter labels lbTel1 to lbTel6 and lbTel9.
' Klik8_Click tests those labels in one fixed order and takes the first step whose counter text
' matches. For that step it writes 8 into the step's answer box, advances or dash-marks the
' counter, and shows the right marks. Klik7_Click works on the same labels, so the two handlers
' pass steps back and forth: a counter value left by one is often the value the other listens for.
' When no step matches, every wrong mark shows and no counter changes. After a right answer, a
' sound file is loaded into the audio control only when aan is visible.
Partial Public Class TE_plus_TE_mb
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handler for the answer button 8. At most one branch of the chain runs. The first counter
    ''' label whose text equals a listed step writes 8 into that step's box, moves its counter on so
    ''' the same step cannot match again, and shows a correct mark. If nothing matches, all wrong
    ''' marks show.
    ''' </summary>
    Private Sub Klik8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik8.Click
        ' Stays False on every matching branch. Only the final Else sets it, and the sound check
        ' at the end reads it. Klik7_Click gets the same effect by leaving with Exit Sub, while
        ' here control always reaches that check.
        Dim antwoordFout As Boolean = False
        'TE+TE mb
        If lbTel1.Text = "4" Then
            ' Counter text is compared as a whole string, so "4" matches neither "40" nor " 4".
            ' Writing "5" moves this step on, so a second press of 8 no longer lands here and is
            ' tested against the other counters instead.
            lbTel1.Text = "5"
            e2.Text = "8"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "7" Then
            ' Worked trace with Klik7_Click, starting with lbTel1 at "7": pressing 8 gives "8" and
            ' som1a = 8. Pressing 7 then matches Klik7's "8" branch, giving "9" and som1b = 7.
            ' Pressing 8 again matches the "9" branch below, giving "10" and spl1 = 8.
            lbTel1.Text = "8"
            som1a.Text = "8"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "9" Then
            lbTel1.Text = "10"
            spl1.Text = "8"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "44" Then
            ' The same three steps recur 40 higher. "44" fills e2 as "4" does, and "47" and "49"
            ' fill som1a and spl1 as "7" and "9" do.
            lbTel1.Text = "45"
            e2.Text = "8"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "47" Then
            lbTel1.Text = "48"
            som1a.Text = "8"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "49" Then
            lbTel1.Text = "50"
            spl1.Text = "8"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "90" Then
            ' This is the only branch in either handler that writes spl2.
            lbTel1.Text = "91"
            spl2.Text = "8"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "31" Then
            ' The tests are not in numeric order: "31" and "34" come after "90". This does no
            ' harm, because no value appears twice among the lbTel1 tests.
            lbTel1.Text = "32"
            som2a.Text = "8"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "34" Then
            lbTel1.Text = "35"
            som3a.Text = "8"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "111" Then
            ' "111" and "114" repeat the "31" and "34" steps 80 higher, with the same boxes and
            ' marks.
            lbTel1.Text = "112"
            som2a.Text = "8"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "114" Then
            lbTel1.Text = "115"
            som3a.Text = "8"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "73" Then
            ' From "73" the chain alternates with Klik7_Click. Pressing 8 here gives "74" and spl3
            ' = 8. A 7 then gives "75" and som3a = 7. The "75" branch below gives "81" and som3b =
            ' 8, and Klik7's "81" branch writes 7 into t1 and gives "82".
            lbTel1.Text = "74"
            spl3.Text = "8"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "75" Then
            ' This step jumps from 75 straight to 81, not to 76, so this click never produces the
            ' values 76 to 80.
            lbTel1.Text = "81"
            ' This is the only place in this handler that shows goed3a.
            som3b.Text = "8"
            goed3a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "87" Then
            lbTel1.Text = "88"
            som1a.Text = "8"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "4" Then
            ' Reached only when lbTel1 holds none of its listed values. If lbTel1 and lbTel2 both
            ' read "4", only lbTel1 advances.
            lbTel2.Text = "5"
            e2.Text = "8"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "104" Then
            lbTel2.Text = "105"
            e2.Text = "8"
            goed2a.Visible = True
            goedx.Visible = True

            'Tel3

        ElseIf lbTel3.Text = "8" Then
            ' The lbTel3 and lbTel4 branches show the b-series marks (goed1b, goed2b). The lbTel1
            ' and lbTel2 branches show the a-series marks instead.
            lbTel3.Text = "9"
            t3b.Text = "8"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "10" Then
            lbTel3.Text = "11"
            ' goedx is left as it is here. The same holds for every t1c, t1b and e1b branch in
            ' this handler, which show only their own step mark.
            t1c.Text = "8"
            goed2b.Visible = True
        ElseIf lbTel3.Text = "13" Then
            lbTel3.Text = "14"
            t3c.Text = "8"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "15" Then
            lbTel3.Text = "16"
            t3d.Text = "8"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "63" Then
            ' Trace across both handlers, assuming no earlier counter matches, with lbTel3 at
            ' "63". Pressing 8 gives "64" and t3a = 8. Pressing 7 gives "65" and e3a = 7. Pressing
            ' 8 gives "66" and t1b = 8. Pressing 7 gives "67" and e1b = 7.
            lbTel3.Text = "64"
            t3a.Text = "8"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "143" Then
            lbTel3.Text = "144"
            t3a.Text = "8"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "44" Then
            lbTel3.Text = "45"
            e3a.Text = "8"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "65" Then
            lbTel3.Text = "66"
            t1b.Text = "8"
            goed1b.Visible = True
        ElseIf lbTel3.Text = "145" Then
            lbTel3.Text = "146"
            t1b.Text = "8"
            goed1b.Visible = True
        ElseIf lbTel3.Text = "46" Then
            lbTel3.Text = "47"
            e1b.Text = "8"
            goed2b.Visible = True
        ElseIf lbTel3.Text = "147" Then
            lbTel3.Text = "148"
            e2b.Text = "8"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "108" Then
            ' Values 20 apart start the same step: "108" and "128" fill t3b, and "110"/"130",
            ' "113"/"133" and "115"/"135" do the same for t1c, t3c and t3d.
            lbTel3.Text = "109"
            t3b.Text = "8"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "128" Then
            lbTel3.Text = "129"
            t3b.Text = "8"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "110" Then
            lbTel3.Text = "111"
            t1c.Text = "8"
            goed2b.Visible = True
        ElseIf lbTel3.Text = "130" Then
            lbTel3.Text = "131"
            t1c.Text = "8"
            goed2b.Visible = True
        ElseIf lbTel3.Text = "113" Then
            lbTel3.Text = "114"
            t3c.Text = "8"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "133" Then
            lbTel3.Text = "134"
            t3c.Text = "8"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "115" Then
            lbTel3.Text = "116"
            t3d.Text = "8"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "135" Then
            lbTel3.Text = "136"
            t3d.Text = "8"
            goed1b.Visible = True
            goedx.Visible = True

            'Tel4

        ElseIf lbTel4.Text = "3" Then
            ' This handler keeps lbTel4 to lbTel9 in the same flat ElseIf chain instead of a
            ' nested If. The order still means these counters are read only after every lbTel1 to
            ' lbTel3 test has failed.
            lbTel4.Text = "4"
            t3a.Text = "8"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "5" Then
            lbTel4.Text = "6"
            t1b.Text = "8"
            goed1b.Visible = True
        ElseIf lbTel4.Text = "8" Then
            ' lbTel3 is tested first, so when lbTel3 and lbTel4 both hold "8", or both hold "10",
            ' only lbTel3 advances on this click.
            lbTel4.Text = "9"
            t3b.Text = "8"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "10" Then
            lbTel4.Text = "11"
            t3d.Text = "8"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "23" Then
            ' "23", "43", "123" and "183" each start a t3a step. For the first three, the next
            ' value ("24", "44", "124") is caught by Klik7_Click, which fills e3a.
            lbTel4.Text = "24"
            t3a.Text = "8"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "43" Then
            lbTel4.Text = "44"
            t3a.Text = "8"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "123" Then
            lbTel4.Text = "124"
            t3a.Text = "8"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "183" Then
            lbTel4.Text = "184"
            t3a.Text = "8"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "25" Then
            lbTel4.Text = "26"
            t1b.Text = "8"
            goed1b.Visible = True
        ElseIf lbTel4.Text = "45" Then
            lbTel4.Text = "46"
            t1b.Text = "8"
            goed1b.Visible = True
        ElseIf lbTel4.Text = "125" Then
            lbTel4.Text = "126"
            t1b.Text = "8"
            goed1b.Visible = True
        ElseIf lbTel4.Text = "185" Then
            lbTel4.Text = "186"
            t1b.Text = "8"
            goed1b.Visible = True
        ElseIf lbTel4.Text = "28" Then
            lbTel4.Text = "29"
            t3b.Text = "8"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "48" Then
            lbTel4.Text = "49"
            t3b.Text = "8"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "128" Then
            lbTel4.Text = "129"
            t3b.Text = "8"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "188" Then
            ' End of the lbTel4 run. "188" gives "189" and t3b = 8. Klik7's "189" branch then
            ' gives "190" and e3b = 7. The "190" branch below gives "191" and t3d = 8. Klik7's
            ' "191" branch writes e3d and sets the counter to "201".
            lbTel4.Text = "189"
            t3b.Text = "8"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "30" Then
            lbTel4.Text = "31"
            t3d.Text = "8"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "50" Then
            lbTel4.Text = "51"
            t3d.Text = "8"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "130" Then
            lbTel4.Text = "131"
            t3d.Text = "8"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "190" Then
            lbTel4.Text = "191"
            t3d.Text = "8"
            goed2b.Visible = True
            goedx.Visible = True

            'Tel5

        ElseIf lbTel5.Text = "1" Then
            ' lbTel5 and lbTel6 steps fill the fase boxes. fase1a, fase1b and fase1c show goed1c,
            ' and fase2a shows goed2c.
            lbTel5.Text = "2"
            ' Trace with lbTel5 at "1": pressing 8 gives "2" and fase1a = 8. Klik7_Click's "2"
            ' branch then gives "3" and fase2a = 7.
            fase1a.Text = "8"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "41" Then
            ' From "41", two presses of 8 in a row both count. The first gives "42" and fase1a =
            ' 8. The second matches the "42" branch below, giving "43" and fase2a = 8.
            lbTel5.Text = "42"
            fase1a.Text = "8"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "81" Then
            lbTel5.Text = "82"
            fase1a.Text = "8"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "91" Then
            lbTel5.Text = "92"
            fase1a.Text = "8"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "42" Then
            lbTel5.Text = "43"
            fase2a.Text = "8"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "33" Then
            ' Klik7_Click's "32" branch (fase2a = 7) leaves the counter at "33", so this branch
            ' continues the step with fase1b.
            lbTel5.Text = "34"
            fase1b.Text = "8"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "63" Then
            lbTel5.Text = "64"
            fase1b.Text = "8"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "73" Then
            lbTel5.Text = "74"
            fase1b.Text = "8"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "35" Then
            lbTel5.Text = "36"
            fase1c.Text = "8"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "65" Then
            lbTel5.Text = "66"
            fase1c.Text = "8"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "75" Then
            lbTel5.Text = "76"
            fase1c.Text = "8"
            goed1c.Visible = True
            goedx.Visible = True

            'Tel6

        ElseIf lbTel6.Text = "1" Then
            ' lbTel6 shares the values "1", "41", "42", "33" and "63" with lbTel5. lbTel5 is
            ' tested first, so lbTel6 acts on these only when lbTel5 matched nothing.
            lbTel6.Text = "2"
            fase1a.Text = "8"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "3" Then
            lbTel6.Text = "4"
            fase1c.Text = "8"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "31" Then
            lbTel6.Text = "32"
            fase1a.Text = "8"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "41" Then
            ' As with lbTel5, "41" followed by "42" accepts two 8s in a row, filling fase1a and
            ' then fase2a.
            lbTel6.Text = "42"
            fase1a.Text = "8"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "61" Then
            lbTel6.Text = "62"
            fase1a.Text = "8"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "42" Then
            lbTel6.Text = "43"
            fase2a.Text = "8"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "33" Then
            ' Here "33" fills fase1c, while lbTel5's "33" fills fase1b. Which box gets the 8
            ' therefore depends on which counter holds the value.
            lbTel6.Text = "34"
            fase1c.Text = "8"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "43" Then
            lbTel6.Text = "44"
            fase1c.Text = "8"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "63" Then
            lbTel6.Text = "64"
            fase1c.Text = "8"
            goed1c.Visible = True
            goedx.Visible = True

            'Tel9

        ElseIf lbTel9.Text = "3" Then
            ' lbTel9 does not count on. Appending "-" turns "3" into "3-", which no branch tests.
            ' A second 8 at this step therefore goes to the wrong-answer branch unless an earlier
            ' counter matches.
            lbTel9.Text = "3" & "-"
            ' Every lbTel9 step writes into the same tien box and shows the same goed1d mark.
            tien.Text = "8"
            goed1d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "5" Then
            ' "5" & "-" joins to "5-". The only dashed value either handler reads back is "23-",
            ' in Klik7_Click.
            lbTel9.Text = "5" & "-"
            tien.Text = "8"
            goed1d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "11" Then
            lbTel9.Text = "11" & "-"
            tien.Text = "8"
            goed1d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "12" Then
            lbTel9.Text = "12" & "-"
            tien.Text = "8"
            goed1d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "15" Then
            ' The lbTel9 values tested here (3, 5, 11, 12, 15, 21, 27, 31, 39) share none with
            ' Klik7_Click's list. Each such number therefore accepts only one of the two digits.
            lbTel9.Text = "15" & "-"
            tien.Text = "8"
            goed1d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "21" Then
            lbTel9.Text = "21" & "-"
            tien.Text = "8"
            goed1d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "27" Then
            lbTel9.Text = "27" & "-"
            tien.Text = "8"
            goed1d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "31" Then
            lbTel9.Text = "31" & "-"
            tien.Text = "8"
            goed1d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "39" Then
            lbTel9.Text = "39" & "-"
            tien.Text = "8"
            goed1d.Visible = True
            goedx.Visible = True

            'Telx

        Else
            ' Nothing else reads this flag. Its only job is to stop the sound check below.
            antwoordFout = True
            ' No counter changes here, so the pupil stays on the same step and can try again. This
            ' handler only ever makes marks visible and never hides a correct or wrong mark, so
            ' both kinds can be on screen after a mix of clicks.
            fout1a.Visible = True
            fout1b.Visible = True
            fout1c.Visible = True
            fout1d.Visible = True
            foutx.Visible = True
        End If

        ' This check runs after both the correct and the wrong branch, and it sets goed3.wav only
        ' after a correct branch.
        If aan.Visible = True AndAlso Not antwoordFout Then
            ' The path is fixed and absolute, so the sound depends on the file being at exactly
            ' that place on the machine.
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed3.wav"

        End If

    End Sub

End Class
