' The digit buttons 6 to 9 and the 10 button use the same counter scheme: they read lbTel6 to
' lbTel10 as exact strings and advance only the first counter whose state expects this key. lbTel6
' and lbTel8 finish a whole equation in one press. lbTel7, lbTel9 and lbTel10 mostly take a first
' digit into an "N-" state and a second digit to the next number, so a press here can finish a
' step started in the 3 to 5 handlers, and the other way round. A wrong key changes no counter, so
' the same step keeps waiting for the right digit.
Partial Public Class maaltafels_7_8
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handles the digit 6. The ElseIf chain tests lbTel6, then lbTel7, lbTel8, lbTel9 and lbTel10,
    ''' and only the first match advances. If two counters both hold a matching value, the earlier
    ''' counter in this order takes the click.
    ''' </summary>
    Private Sub Klik6_Click(sender As Object, e As EventArgs) Handles Klik6.Click
        ' Counters are compared as exact strings, so "2" and "12" are separate states. Any other
        ' text in a counter, such as a stray space, falls through to the wrong-answer branch.
        If lbTel6.Text = "2" Then
            ' lbTel6 rises by one on each of its right presses across these handlers, so 9 then 6
            ' take it from "1" to "3", writing "9 x 7 = 63" into lb1 and "7 x 6 = 42" into lb2.
            lbTel6.Text = "3"
            lb2.Text = "7 x 6 = 42"
            lb2.BackColor = Color.Aqua
            lb2.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "12" Then
            ' lbTel6 is tested first in each handler, so its states win a press before any other
            ' counter's. From "12", the presses 6, 9, 3, 7 move it to "16" and fill lb12 to lb15.
            lbTel6.Text = "13"
            lb12.Text = "6 x 7 = 42"
            lb12.BackColor = Color.Aqua
            lb12.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "4" Then
            lbTel7.Text = "4-"
            lb4.Text = "6"
            goed1.Visible = True
        ElseIf lbTel7.Text = "9" Then
            lbTel7.Text = "9-"
            lb9.Text = "6"
            goed1.Visible = True
        ElseIf lbTel7.Text = "6-" Then
            lbTel7.Text = "7"
            lb6.Text = "56"
            lb6.BackColor = Color.Aqua
            lb6.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "13-" Then
            ' lbTel7 "13-" closes the pair the 5 handler opened in lb13, writing "56". The new
            ' state "14" is taken by a 7, which writes into lb14.
            lbTel7.Text = "14"
            lb13.Text = "56"
            lb13.BackColor = Color.Aqua
            lb13.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "2" Then
            ' lbTel8 follows the same one-step pattern as lbTel6, but it is tested only after
            ' lbTel6 and lbTel7. A pending lbTel6 or lbTel7 state that matches this 6 therefore
            ' takes the press first.
            lbTel8.Text = "3"
            lb2.Text = "6 x 8 = 48"
            lb2.BackColor = Color.Aqua
            lb2.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "12" Then
            lbTel8.Text = "13"
            lb12.Text = "8 x 6 = 48"
            lb12.BackColor = Color.Aqua
            lb12.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "1" Then
            ' This opens lb1 with "6"; the 4 handler closes it from "1-" as "64".
            lbTel9.Text = "1-"
            lb1.Text = "6"
            goed1.Visible = True
        ElseIf lbTel9.Text = "11" Then
            lbTel9.Text = "11-"
            lb11.Text = "6"
            goed1.Visible = True
        ElseIf lbTel9.Text = "16" Then
            lbTel9.Text = "16-"
            lb16.Text = "6"
            goed1.Visible = True
        ElseIf lbTel9.Text = "10-" Then
            lbTel9.Text = "11"
            lb10.Text = "56"
            lb10.BackColor = Color.Aqua
            lb10.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "13-" Then
            lbTel9.Text = "14"
            lb13.Text = "56"
            lb13.BackColor = Color.Aqua
            lb13.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "20-" Then
            lbTel9.Text = "100"
            lb20.Text = "56"
            lb20.BackColor = Color.Aqua
            lb20.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel10.Text = "14" Then
            ' This starts a run: 6, 3, 4, 9, 4, 8 take lbTel10 from "14" to "17", filling lb14
            ' with "63", lb15 with "49" and lb16 with "48", when no earlier counter matches the
            ' same digit.
            lbTel10.Text = "14-"
            lb14.Text = "6"
            goed1.Visible = True
        ElseIf lbTel10.Text = "19" Then
            lbTel10.Text = "19-"
            lb19.Text = "6"
            goed1.Visible = True
        ElseIf lbTel10.Text = "22" Then
            ' Past "20" the label index drops by twenty, so "22" writes lb2 and "23" writes lb3.
            ' The 3 and 4 handlers complete these as "63" and "64".
            lbTel10.Text = "22-"
            lb2.Text = "6"
            goed1.Visible = True
        ElseIf lbTel10.Text = "23" Then
            lbTel10.Text = "23-"
            lb3.Text = "6"
            goed1.Visible = True
        ElseIf lbTel10.Text = "27" Then
            lbTel10.Text = "27-"
            lb7.Text = "6"
            goed1.Visible = True
        ElseIf lbTel10.Text = "36" Then
            lbTel10.Text = "36-"
            lb16.Text = "6"
            goed1.Visible = True
        ElseIf lbTel10.Text = "1-" Then
            ' lbTel10 "1-" is closed here with "16" in lb1 and moves to "2". A 5 then opens lb2,
            ' and the "2-" branch below closes it with a 6 as "56".
            lbTel10.Text = "2"
            lb1.Text = "16"
            lb1.BackColor = Color.Aqua
            lb1.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel10.Text = "2-" Then
            lbTel10.Text = "3"
            lb2.Text = "56"
            lb2.BackColor = Color.Aqua
            lb2.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel10.Text = "9-" Then
            ' Setting "10" hands lbTel10 to the 5 handler, which opens lb10; the "10-" branch
            ' below then finishes it as "56".
            lbTel10.Text = "10"
            lb9.Text = "16"
            lb9.BackColor = Color.Aqua
            lb9.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel10.Text = "10-" Then
            lbTel10.Text = "11"
            lb10.Text = "56"
            lb10.BackColor = Color.Aqua
            lb10.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel10.Text = "18-" Then
            ' This closes the 5 handler's "18" step in lb18. The new "19" is opened by the "19"
            ' branch above with "6" in lb19 and finished by the 4 handler as "64".
            lbTel10.Text = "19"
            lb18.Text = "56"
            lb18.BackColor = Color.Aqua
            lb18.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel10.Text = "25-" Then
            lbTel10.Text = "26"
            lb5.Text = "56"
            lb5.BackColor = Color.Aqua
            lb5.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel10.Text = "33-" Then
            lbTel10.Text = "34"
            lb13.Text = "56"
            lb13.BackColor = Color.Aqua
            lb13.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel10.Text = "37-" Then
            lbTel10.Text = "38"
            lb17.Text = "56"
            lb17.BackColor = Color.Aqua
            lb17.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        Else
            ' A miss leaves every counter unchanged, so repeated wrong presses keep showing fout1
            ' and foutx until the pending digit is pressed.
            fout1.Visible = True
            foutx.Visible = True
            Exit Sub
        End If
        ' The visibility of aan is the only sound switch read here. The sound is set only after
        ' a right branch, and the file must exist at this fixed path. Assigning
        ' URL to the Windows Media Player control loads the file and starts it when the control's
        ' autoStart is on, which is its default.
        If aan.Visible Then
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed4.wav"
        End If
    End Sub


    ''' <summary>
    ''' Handles the digit 7, with the same counter order and string states as the other digit
    ''' handlers. A step such as lbTel7 "17" finishes in one click because its answer is a single
    ''' digit: it writes "7" into lb17 and advances to "18".
    ''' </summary>
    Private Sub Klik7_Click(sender As Object, e As EventArgs) Handles Klik7.Click
        ' The presses 7, 3, 8 move lbTel6 from "4" to "7", filling lb4, lb5 and lb6 with "7 x 7 =
        ' 49", "3 x 7 = 21" and "8 x 7 = 56".
        If lbTel6.Text = "4" Then
            lbTel6.Text = "5"
            lb4.Text = "7 x 7 = 49"
            lb4.BackColor = Color.Aqua
            lb4.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "15" Then
            lbTel6.Text = "16"
            lb15.Text = "7 x 7 = 49"
            lb15.BackColor = Color.Aqua
            lb15.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "14" Then
            ' This opens lb14 with "7" and leaves lbTel7 at "14-"; the lbTel7 "20" branch below
            ' does the same for lb20.
            lbTel7.Text = "14-"
            lb14.Text = "7"
            goed1.Visible = True
        ElseIf lbTel7.Text = "20" Then
            lbTel7.Text = "20-"
            lb20.Text = "7"
            goed1.Visible = True
        ElseIf lbTel7.Text = "17" Then
            lbTel7.Text = "18"
            lb17.Text = "7"
            lb17.BackColor = Color.Aqua
            lb17.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "4" Then
            ' lbTel8 goes from "4" to "5" here, then a 3 and an 8 carry it to "7", filling lb4 to
            ' lb6 with equations of 8, provided lbTel6 and lbTel7 take neither press first.
            lbTel8.Text = "5"
            lb4.Text = "7 x 8 = 56"
            lb4.BackColor = Color.Aqua
            lb4.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "15" Then
            lbTel8.Text = "16"
            lb15.Text = "8 x 7 = 56"
            lb15.BackColor = Color.Aqua
            lb15.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "4" Then
            lbTel9.Text = "4-"
            lb4.Text = "7"
            goed1.Visible = True
        ElseIf lbTel9.Text = "9" Then
            lbTel9.Text = "9-"
            lb9.Text = "7"
            goed1.Visible = True
        ElseIf lbTel9.Text = "14" Then
            lbTel9.Text = "14-"
            lb14.Text = "7"
            goed1.Visible = True
        ElseIf lbTel10.Text = "21" Then
            ' Twenty below the state, "21" writes lb1 and "31" writes lb11.
            lbTel10.Text = "21-"
            lb1.Text = "7"
            goed1.Visible = True
        ElseIf lbTel10.Text = "31" Then
            lbTel10.Text = "31-"
            lb11.Text = "7"
            goed1.Visible = True
        Else
            fout1.Visible = True
            foutx.Visible = True
            Exit Sub
        End If
        ' aan.Visible is read on each right press, so changing it between presses takes effect on
        ' the next right answer.
        If aan.Visible Then
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed4.wav"
        End If
    End Sub

    ''' <summary>
    ''' Handles the digit 8. Most branches here complete a "-" step, where the 8 is the second digit
    ''' of the answer, as in lbTel9 "3-" becoming "4" with lb3 showing "48".
    ''' </summary>
    Private Sub Klik8_Click(sender As Object, e As EventArgs) Handles Klik8.Click
        ' lbTel6 "6" and "17" continue the runs that the 3 and 4 handlers moved on from "5" and
        ' "16".
        If lbTel6.Text = "6" Then
            lbTel6.Text = "7"
            lb6.Text = "8 x 7 = 56"
            lb6.BackColor = Color.Aqua
            lb6.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "17" Then
            lbTel6.Text = "18"
            lb17.Text = "7 x 8 = 56"
            lb17.BackColor = Color.Aqua
            lb17.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "7-" Then
            lbTel7.Text = "8"
            lb7.Text = "28"
            lb7.BackColor = Color.Aqua
            lb7.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "12-" Then
            lbTel7.Text = "13"
            lb12.Text = "28"
            lb12.BackColor = Color.Aqua
            lb12.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "6" Then
            lbTel8.Text = "7"
            lb6.Text = "8 x 8 = 64"
            lb6.BackColor = Color.Aqua
            lb6.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "16" Then
            lbTel8.Text = "17"
            lb16.Text = "8 x 8 = 64"
            lb16.BackColor = Color.Aqua
            lb16.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "3-" Then
            lbTel9.Text = "4"
            lb3.Text = "48"
            lb3.BackColor = Color.Aqua
            lb3.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "7-" Then
            lbTel9.Text = "8"
            lb7.Text = "48"
            lb7.BackColor = Color.Aqua
            lb7.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "17-" Then
            lbTel9.Text = "18"
            lb17.Text = "48"
            lb17.BackColor = Color.Aqua
            lb17.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel10.Text = "6-" Then
            ' This closes the 4 handler's "6" step in lb6 as "48". The new "7" is opened by a 4
            ' and closed by the 9 handler as "49" in lb7.
            lbTel10.Text = "7"
            lb6.Text = "48"
            lb6.BackColor = Color.Aqua
            lb6.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel10.Text = "11-" Then
            lbTel10.Text = "12"
            lb11.Text = "28"
            lb11.BackColor = Color.Aqua
            lb11.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel10.Text = "16-" Then
            lbTel10.Text = "17"
            lb16.Text = "48"
            lb16.BackColor = Color.Aqua
            lb16.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel10.Text = "24-" Then
            lbTel10.Text = "25"
            lb4.Text = "28"
            lb4.BackColor = Color.Aqua
            lb4.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel10.Text = "38-" Then
            ' The 4 handler opens lb18 at "38"; this 8 makes it "48" and sets "39".
            lbTel10.Text = "39"
            lb18.Text = "48"
            lb18.BackColor = Color.Aqua
            lb18.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        Else
            fout1.Visible = True
            foutx.Visible = True
            Exit Sub
        End If
        If aan.Visible Then
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed4.wav"
        End If
    End Sub

    ''' <summary>
    ''' Handles the digit 9, either as the factor of a whole equation for lbTel6 and lbTel8 or as
    ''' the second digit of 49.
    ''' </summary>
    Private Sub Klik9_Click(sender As Object, e As EventArgs) Handles Klik9.Click
        ' lbTel6 "1" and lbTel8 "1" both write lb1. With both at "1", the first 9 moves only
        ' lbTel6, and a second 9 moves lbTel8 and overwrites lb1 with "9 x 8 = 72".
        If lbTel6.Text = "1" Then
            lbTel6.Text = "2"
            lb1.Text = "9 x 7 = 63"
            lb1.BackColor = Color.Aqua
            lb1.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "13" Then
            lbTel6.Text = "14"
            lb13.Text = "7 x 9 = 63"
            lb13.BackColor = Color.Aqua
            lb13.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "1-" Then
            lbTel7.Text = "2"
            lb1.Text = "49"
            lb1.BackColor = Color.Aqua
            lb1.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "10-" Then
            ' This closes the 4 handler's lbTel7 "10" step, turning the "4" in lb10 into "49".
            lbTel7.Text = "11"
            lb10.Text = "49"
            lb10.BackColor = Color.Aqua
            lb10.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "1" Then
            lbTel8.Text = "2"
            lb1.Text = "9 x 8 = 72"
            lb1.BackColor = Color.Aqua
            lb1.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "13" Then
            lbTel8.Text = "14"
            lb13.Text = "8 x 9 = 72"
            lb13.BackColor = Color.Aqua
            lb13.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel10.Text = "7-" Then
            lbTel10.Text = "8"
            lb7.Text = "49"
            lb7.BackColor = Color.Aqua
            lb7.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel10.Text = "15-" Then
            lbTel10.Text = "16"
            lb15.Text = "49"
            lb15.BackColor = Color.Aqua
            lb15.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel10.Text = "29-" Then
            ' This closes lb9 as "49" after the 3, 5 and 4 handlers took lbTel10 from "28" to
            ' "29-".
            lbTel10.Text = "30"
            lb9.Text = "49"
            lb9.BackColor = Color.Aqua
            lb9.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel10.Text = "39-" Then
            lbTel10.Text = "40"
            lb19.Text = "49"
            lb19.BackColor = Color.Aqua
            lb19.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        Else
            fout1.Visible = True
            foutx.Visible = True
            Exit Sub
        End If
        If aan.Visible Then
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed4.wav"
        End If
    End Sub

    ''' <summary>
    ''' Handles the 10 button. Only lbTel6 at "11" and lbTel8 at "11" accept it; every other state
    ''' shows the wrong pictures.
    ''' </summary>
    Private Sub klik10_Click(sender As Object, e As EventArgs) Handles klik10.Click
        ' These handlers only ever make the right and wrong pictures visible and never hide them,
        ' so after the first wrong click foutx and fout1 stay shown alongside later right ones.
        If lbTel6.Text = "11" Then
            ' The 4 handler sets lbTel6 to "11". After this press, "12" is taken by the 6 handler,
            ' which writes "6 x 7 = 42" into lb12.
            lbTel6.Text = "12"
            lb11.Text = "10 x 7 = 70"
            lb11.BackColor = Color.Aqua
            lb11.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "11" Then
            ' Both branches write lb11. If lbTel6 and lbTel8 are both at "11", the first 10 moves
            ' lbTel6 and a second 10 overwrites lb11 with "10 x 8 = 80".
            lbTel8.Text = "12"
            lb11.Text = "10 x 8 = 80"
            lb11.BackColor = Color.Aqua
            lb11.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        Else
            fout1.Visible = True
            foutx.Visible = True
            Exit Sub
        End If
        If aan.Visible Then
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed4.wav"
        End If
    End Sub
End Class
