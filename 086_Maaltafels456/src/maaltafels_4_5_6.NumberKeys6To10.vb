' Handles the answer buttons 6 through 10 of a form that drills multiplying by 4, 5 and 6. The
' Text of the counter labels is the only progress state. Each handler walks one If/ElseIf chain
' over lbTel1, lbTel4, lbTel7, lbTel5, lbTel8, lbTel9 and lbTel10. A counter holding a value this
' button answers selects one branch, which writes the solved exercise into a numbered label, shows
' goedx with goed1 or goed2, and moves that counter on by one. When nothing matches, fout1 and
' foutx are shown and the Sub exits with every counter unchanged; after a match, and only while
' aan is visible, a sound file is assigned to audio.URL.
Partial Public Class maaltafels_4_5_6
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each answer button runs one If/ElseIf chain over the counter labels. Each branch matches one
    ''' exact counter value that expects this button's number. Only the first match runs: it fills
    ''' and colours one exercise label and moves that counter on by one.
    ''' </summary>
    Private Sub Klik6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik6.Click
        ' Checks run in a fixed order: lbTel1, lbTel4, lbTel7, lbTel5, lbTel8, lbTel9, then
        ' lbTel10. If two counters both hold a value this button answers, only the first one here
        ' advances and the other keeps waiting.
        If lbTel1.Text = "2" Then   '  x5 
            ' A counter's value names the lb label it fills: lbTel1 at "2" fills lb2, and at "12"
            ' it fills lb12. Values from 21 to 40 wrap to the label 20 lower, so lbTel10 at "22"
            ' fills lb2 and lbTel9 at "23" fills lb3.
            lbTel1.Text = "3"
            ' Branches on lbTel1, lbTel4 and lbTel7 write "a x b = product" with single spaces.
            ' The lbTel10 branches write "product  =  a x b" with two spaces each side, and the
            ' dashed counters write only the bare number.
            lb2.Text = "6 x 5 = 30"
            ' Red text on an aqua background marks a slot as answered. Every correct branch sets
            ' both colours.
            lb2.BackColor = Color.Aqua
            lb2.ForeColor = Color.Red
            ' Whether goed1 or goed2 is shown is decided per exercise, not per table.
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "12" Then '  x5 
            ' Klik10 moves lbTel1 from "11" to "12", so with lbTel1 at "11", pressing 10 and then
            ' 6 answers lb11 and then lb12.
            lbTel1.Text = "13"
            lb12.Text = "5 x 6 = 30"
            lb12.BackColor = Color.Aqua
            lb12.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "2" Then '  x6
            ' lbTel4 is tested at the same values as lbTel1 but writes the x6 exercise. It is
            ' reached only when lbTel1 holds neither "2" nor "12".
            lbTel4.Text = "3"
            lb2.Text = "6 x 6 = 36"
            lb2.BackColor = Color.Aqua
            lb2.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "12" Then '  x6
            lbTel4.Text = "13"
            lb12.Text = "6 x 6 = 36"
            lb12.BackColor = Color.Aqua
            lb12.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel7.Text = "2" Then '  x4 
            lbTel7.Text = "3"
            lb2.Text = "6 x 4 = 24"
            lb2.BackColor = Color.Aqua
            lb2.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel7.Text = "12" Then '  x4 
            lbTel7.Text = "13"
            lb12.Text = "4 x 6 = 24"
            lb12.BackColor = Color.Aqua
            lb12.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "3-" Then
            ' A dashed value such as "3-" is its own state and matches only this exact text. The
            ' branch replaces it with the next number without a dash, "4", so a plain "3" in
            ' lbTel5 is not answered here.
            lbTel5.Text = "4"
            lb3.Text = "36"
            lb3.BackColor = Color.Aqua
            lb3.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "20-" Then
            ' lbTel5 at "20-" fills lb20 and becomes "21". lb20 is the highest label used, so
            ' counter values above 20 fill lb1 to lb20 again.
            lbTel5.Text = "21"
            lb20.Text = "36"
            lb20.BackColor = Color.Aqua
            lb20.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel8.Text = "4-" Then
            lbTel8.Text = "5"
            lb4.Text = "36"
            lb4.BackColor = Color.Aqua
            lb4.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel8.Text = "7-" Then
            lbTel8.Text = "8"
            lb7.Text = "16"
            lb7.BackColor = Color.Aqua
            lb7.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel8.Text = "9-" Then
            ' This leaves lbTel8 at "10" without a dash, which the "10-" branch in Klik8 does not
            ' match.
            lbTel8.Text = "10"
            lb9.Text = "36"
            lb9.BackColor = Color.Aqua
            lb9.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel8.Text = "11-" Then
            lbTel8.Text = "12"
            lb11.Text = "36"
            lb11.BackColor = Color.Aqua
            lb11.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel8.Text = "12-" Then
            lbTel8.Text = "13"
            lb12.Text = "16"
            lb12.BackColor = Color.Aqua
            lb12.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel8.Text = "19-" Then
            ' lbTel8 at "19-" and lbTel9 at "19-" both write "36" into lb19. lbTel8 is tested
            ' first, so lbTel9 advances at "19-" only when no lbTel8 branch matched.
            lbTel8.Text = "20"
            lb19.Text = "36"
            lb19.BackColor = Color.Aqua
            lb19.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel9.Text = "2-" Then
            lbTel9.Text = "3"
            lb2.Text = "16"
            lb2.BackColor = Color.Aqua
            lb2.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel9.Text = "19-" Then
            lbTel9.Text = "20"
            lb19.Text = "36"
            lb19.BackColor = Color.Aqua
            lb19.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel9.Text = "20-" Then
            ' After "19-" becomes "20", this "20-" branch does not match the new value, so a
            ' second 6 does not advance lbTel9 again.
            lbTel9.Text = "21"
            lb20.Text = "36"
            lb20.BackColor = Color.Aqua
            lb20.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel9.Text = "23-" Then
            lbTel9.Text = "24"
            lb3.Text = "16"
            lb3.BackColor = Color.Aqua
            lb3.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel9.Text = "24-" Then
            lbTel9.Text = "25"
            lb4.Text = "36"
            lb4.BackColor = Color.Aqua
            lb4.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel10.Text = "11" Then '  middel
            ' In the lbTel10 branches the trailing comment word follows the mark shown: every
            ' branch marked "middel" shows goed1 and every branch marked "erachter" shows goed2.
            lbTel10.Text = "12"
            lb11.Text = "48  =  8 x 6"
            lb11.BackColor = Color.Aqua
            lb11.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel10.Text = "12" Then '  erachter
            ' The "11" branch above turns lbTel10 into "12", which this branch matches. Two
            ' presses of 6 in a row therefore answer lb11 and then lb12, unless an earlier counter
            ' matches first; "24" then "25" below behaves the same way.
            lbTel10.Text = "13"
            lb12.Text = "24  =  4 x 6"
            lb12.BackColor = Color.Aqua
            lb12.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel10.Text = "16" Then '  erachter
            lbTel10.Text = "17"
            lb16.Text = "54  =  9 x 6"
            lb16.BackColor = Color.Aqua
            lb16.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel10.Text = "19" Then '  middel
            lbTel10.Text = "20"
            lb19.Text = "36  =  6 x 6"
            lb19.BackColor = Color.Aqua
            lb19.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel10.Text = "22" Then '  erachter
            ' "22" is the first lbTel10 value past 20 in this handler, so it fills lb2.
            lbTel10.Text = "23"
            lb2.Text = "24  =  6 x 4"
            lb2.BackColor = Color.Aqua
            lb2.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel10.Text = "24" Then '  erachter
            lbTel10.Text = "25"
            lb4.Text = "36  =  6 x 6"
            lb4.BackColor = Color.Aqua
            lb4.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel10.Text = "25" Then '  middel
            lbTel10.Text = "26"
            lb5.Text = "30  =  6 x 5"
            lb5.BackColor = Color.Aqua
            lb5.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel10.Text = "29" Then '  middel
            lbTel10.Text = "30"
            lb9.Text = "30  =  5 x 6"
            lb9.BackColor = Color.Aqua
            lb9.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel10.Text = "33" Then '  middel
            lbTel10.Text = "34"
            lb13.Text = "24  =  6 x 4"
            lb13.BackColor = Color.Aqua
            lb13.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        Else
            ' Nothing in these handlers sets fout1, foutx, goed1, goed2 or goedx back to hidden;
            ' every assignment here makes them visible.
            fout1.Visible = True
            foutx.Visible = True
            Exit Sub
        End If

        ' This check runs after the whole If chain for a right answer only; a wrong one leaves the
        ' Sub in the Else branch.
        If aan.Visible = True Then
            ' The path is absolute, so sound only plays when the file exists at exactly this
            ' location.
            audio.URL = ("C:\Cyrono-cd\Geluiden\Media\goed4.wav")
        End If
    End Sub


    ''' <summary>
    ''' Same pattern as Klik6: the first matching counter wins, its label is filled and coloured,
    ''' and the counter moves up by one. The test order here is lbTel1, lbTel4, lbTel7, then
    ''' lbTel10.
    ''' </summary>
    Private Sub Klik7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik7.Click
        If lbTel1.Text = "4" Then   '  x5 
            lbTel1.Text = "5"
            lb4.Text = "7 x 5 = 35"
            lb4.BackColor = Color.Aqua
            lb4.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "15" Then '  x5 
            lbTel1.Text = "16"
            lb15.Text = "5 x 7 = 35"
            lb15.BackColor = Color.Aqua
            lb15.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "4" Then '  x6
            lbTel4.Text = "5"
            lb4.Text = "7 x 6 = 42"
            lb4.BackColor = Color.Aqua
            lb4.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "15" Then '  x6
            lbTel4.Text = "16"
            lb15.Text = "6 x 7 = 42"
            lb15.BackColor = Color.Aqua
            lb15.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel7.Text = "4" Then '  x4 
            lbTel7.Text = "5"
            lb4.Text = "7 x 4 = 28"
            lb4.BackColor = Color.Aqua
            lb4.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel7.Text = "15" Then '  x4 
            lbTel7.Text = "16"
            lb15.Text = "4 x 7 = 28"
            lb15.BackColor = Color.Aqua
            lb15.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel10.Text = "3" Then '  x6
            lbTel10.Text = "4"
            lb3.Text = "42  =  7 x 6"
            lb3.BackColor = Color.Aqua
            lb3.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel10.Text = "5" Then '  x4
            lbTel10.Text = "6"
            lb5.Text = "28  =  7 x 4"
            lb5.BackColor = Color.Aqua
            lb5.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
            '---------------------------------------------------------  5 midden
        ElseIf lbTel10.Text = "7" Then '  x5
            lbTel10.Text = "8"
            lb7.Text = "35  =  7 x 5"
            lb7.BackColor = Color.Aqua
            lb7.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True

            '---------------------------------------------------------  6 achter
        ElseIf lbTel10.Text = "32" Then '  x6
            ' From "32", pressing 7, then 6, then 7 walks lbTel10 through "33", "34" and "35".
            ' This fills lb12, then lb13 through the "33" branch in Klik6, then lb14.
            lbTel10.Text = "33"
            lb12.Text = "42  =  6 x 7"
            lb12.BackColor = Color.Aqua
            lb12.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel10.Text = "34" Then '  x5
            lbTel10.Text = "35"
            lb14.Text = "35  =  5 x 7"
            lb14.BackColor = Color.Aqua
            lb14.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        Else
            ' This handler has no lbTel5, lbTel8 or lbTel9 branch, so a 7 pressed while only those
            ' counters are waiting always takes this path.
            fout1.Visible = True
            foutx.Visible = True
            Exit Sub
        End If

        ' aan.Visible acts as the sound switch. When aan is hidden, a right answer still updates
        ' the labels but assigns nothing to audio.URL.
        If aan.Visible = True Then
            audio.URL = ("C:\Cyrono-cd\Geluiden\Media\goed4.wav")
        End If
    End Sub

    ''' <summary>
    ''' This handler has five dashed branches on lbTel5, four on lbTel8 and seven on lbTel9. Each
    ''' writes its counter back without the dash, so the same dashed counter never matches twice in
    ''' a row on 8.
    ''' </summary>
    Private Sub Klik8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik8.Click


        ' Pressing 8 answers an exercise from each of the three tables (lbTel1, lbTel4, lbTel7),
        ' then the dashed lbTel5, lbTel8 and lbTel9 values, then lbTel10, in that order.
        If lbTel1.Text = "6" Then   '  x5 
            lbTel1.Text = "7"
            lb6.Text = "8 x 5 = 40"
            lb6.BackColor = Color.Aqua
            lb6.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "17" Then '  x5 
            lbTel1.Text = "18"
            lb17.Text = "5 x 8 = 40"
            lb17.BackColor = Color.Aqua
            lb17.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "6" Then '  x6
            lbTel4.Text = "7"
            lb6.Text = "8 x 6 = 48"
            lb6.BackColor = Color.Aqua
            lb6.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "17" Then '  x6
            lbTel4.Text = "18"
            lb17.Text = "6 x 8 = 48"
            lb17.BackColor = Color.Aqua
            lb17.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel7.Text = "6" Then '  x4 
            lbTel7.Text = "7"
            lb6.Text = "8 x 4 = 32"
            lb6.BackColor = Color.Aqua
            lb6.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel7.Text = "17" Then '  x4 
            lbTel7.Text = "18"
            lb17.Text = "4 x 8 = 32"
            lb17.BackColor = Color.Aqua
            lb17.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "2-" Then
            ' The dashed branches write only the number, so lb2 holds "18" alone rather than a
            ' full exercise.
            lbTel5.Text = "3"
            lb2.Text = "18"
            lb2.BackColor = Color.Aqua
            lb2.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "6-" Then
            lbTel5.Text = "7"
            lb6.Text = "48"
            lb6.BackColor = Color.Aqua
            lb6.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "13-" Then
            lbTel5.Text = "14"
            lb13.Text = "48"
            lb13.BackColor = Color.Aqua
            lb13.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "14-" Then
            lbTel5.Text = "15"
            lb14.Text = "18"
            lb14.BackColor = Color.Aqua
            lb14.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "16-" Then
            lbTel5.Text = "17"
            lb16.Text = "18"
            lb16.BackColor = Color.Aqua
            lb16.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel8.Text = "1-" Then
            lbTel8.Text = "2"
            lb1.Text = "28"
            lb1.BackColor = Color.Aqua
            lb1.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel8.Text = "10-" Then
            lbTel8.Text = "11"
            lb10.Text = "28"
            lb10.BackColor = Color.Aqua
            lb10.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel8.Text = "15-" Then
            lbTel8.Text = "16"
            lb15.Text = "28"
            lb15.BackColor = Color.Aqua
            lb15.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel8.Text = "17-" Then
            lbTel8.Text = "18"
            lb17.Text = "28"
            lb17.BackColor = Color.Aqua
            lb17.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel9.Text = "5-" Then
            lbTel9.Text = "6"
            lb5.Text = "28"
            lb5.BackColor = Color.Aqua
            lb5.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel9.Text = "6-" Then
            ' lbTel5 at "6-" also fills lb6 and is tested earlier. When both counters hold "6-",
            ' an 8 writes "48" through lbTel5 and lbTel9 stays at "6-".
            lbTel9.Text = "7"
            lb6.Text = "18"
            lb6.BackColor = Color.Aqua
            lb6.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel9.Text = "11-" Then
            lbTel9.Text = "12"
            lb11.Text = "48"
            lb11.BackColor = Color.Aqua
            lb11.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "26-" Then
            ' Values past 20 wrap to the label 20 lower: "26-" fills lb6, "28-" fills lb8, "31-"
            ' fills lb11 and "38-" fills lb18.
            lbTel9.Text = "27"
            lb6.Text = "28"
            lb6.BackColor = Color.Aqua
            lb6.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel9.Text = "28-" Then
            lbTel9.Text = "29"
            lb8.Text = "18"
            lb8.BackColor = Color.Aqua
            lb8.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel9.Text = "31-" Then
            lbTel9.Text = "32"
            lb11.Text = "28"
            lb11.BackColor = Color.Aqua
            lb11.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel9.Text = "38-" Then
            lbTel9.Text = "39"
            lb18.Text = "48"
            lb18.BackColor = Color.Aqua
            lb18.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel10.Text = "9" Then '  middel
            lbTel10.Text = "10"
            lb9.Text = "40  =  8 x 5"
            lb9.BackColor = Color.Aqua
            lb9.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel10.Text = "36" Then '  erachter
            ' No lbTel10 branch here matches "37", so an 8 pressed right after the "36" step is
            ' wrong unless another counter matches.
            lbTel10.Text = "37"
            lb16.Text = "32  =  4 x 8"
            lb16.BackColor = Color.Aqua
            lb16.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel10.Text = "38" Then '  erachter
            lbTel10.Text = "39"
            lb18.Text = "48  =  6 x 8"
            lb18.BackColor = Color.Aqua
            lb18.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True


        Else
            ' No counter changes on this path, so the exercise the child got wrong stays open for
            ' the next press.
            fout1.Visible = True
            foutx.Visible = True
            Exit Sub
        End If

        If aan.Visible = True Then
            audio.URL = ("C:\Cyrono-cd\Geluiden\Media\goed4.wav")
        End If
    End Sub

    ''' <summary>
    ''' In this handler only one branch reads lbTel10: at 40, which fills lb20 (40 minus 20). No
    ''' branch here reads lbTel5, lbTel8 or lbTel9.
    ''' </summary>
    Private Sub Klik9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik9.Click

        ' With lbTel1 at "1", a 9 moves it to "2", which the first branch of Klik6 then answers by
        ' filling lb2.
        If lbTel1.Text = "1" Then   '  x5 
            lbTel1.Text = "2"
            lb1.Text = "9 x 5 = 45"
            lb1.BackColor = Color.Aqua
            lb1.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True


        ElseIf lbTel1.Text = "13" Then '  x5 
            ' The "12" branch of Klik6 leaves lbTel1 at "13", so pressing 10, 6 and then 9 from
            ' "11" fills lb11, lb12 and lb13 in turn.
            lbTel1.Text = "14"
            lb13.Text = "5 x 9 = 45"
            lb13.BackColor = Color.Aqua
            lb13.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "1" Then '  x6
            lbTel4.Text = "2"
            lb1.Text = "9 x 6 = 54"
            lb1.BackColor = Color.Aqua
            lb1.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "13" Then '  x6
            lbTel4.Text = "14"
            lb13.Text = "6 x 9 = 54"
            lb13.BackColor = Color.Aqua
            lb13.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel7.Text = "1" Then '  x4 
            lbTel7.Text = "2"
            lb1.Text = "9 x 4 = 36"
            lb1.BackColor = Color.Aqua
            lb1.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel7.Text = "13" Then '  x4 
            lbTel7.Text = "14"
            lb13.Text = "4 x 9 = 36"
            lb13.BackColor = Color.Aqua
            lb13.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel10.Text = "40" Then '  erachter
            lbTel10.Text = "41"
            lb20.Text = "54  =  6 x 9"
            lb20.BackColor = Color.Aqua
            lb20.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        Else
            fout1.Visible = True
            foutx.Visible = True
            Exit Sub
        End If

        If aan.Visible = True Then
            audio.URL = ("C:\Cyrono-cd\Geluiden\Media\goed4.wav")
        End If
    End Sub

    ''' <summary>
    ''' This handler never reads lbTel5, lbTel8, lbTel9 or lbTel10. A press while only those
    ''' counters are waiting is always treated as wrong.
    ''' </summary>
    Private Sub klik10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles klik10.Click

        ' lbTel1 at "11" becomes "12", which matches none of the branches below, so a second press
        ' of this button cannot advance lbTel1 again.
        If lbTel1.Text = "11" Then   '  x5 
            lbTel1.Text = "12"
            lb11.Text = "10 x 5 = 50"
            lb11.BackColor = Color.Aqua
            lb11.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True


        ElseIf lbTel1.Text = "19" Then '  x5 
            ' "19" is the highest lbTel1 value tested in these handlers; after this branch lbTel1
            ' reads "20".
            lbTel1.Text = "20"
            lb19.Text = "5 x 10 = 50"
            lb19.BackColor = Color.Aqua
            lb19.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "11" Then '  x6
            ' Unlike lbTel1, lbTel4 and lbTel7 have no "19" branch here, so a 10 answers them only
            ' at "11".
            lbTel4.Text = "12"
            lb11.Text = "10 x 6 = 60"
            lb11.BackColor = Color.Aqua
            lb11.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True


        ElseIf lbTel7.Text = "11" Then '  x4 
            ' All three "11" branches fill lb11. Because of the test order, lbTel7 advances only
            ' when neither lbTel1 nor lbTel4 is at "11".
            lbTel7.Text = "12"
            lb11.Text = "10 x 4 = 40"
            lb11.BackColor = Color.Aqua
            lb11.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True

        Else
            fout1.Visible = True
            foutx.Visible = True
            Exit Sub
        End If

        If aan.Visible = True Then
            audio.URL = ("C:\Cyrono-cd\Geluiden\Media\goed4.wav")
        End If
    End Sub

End Class
