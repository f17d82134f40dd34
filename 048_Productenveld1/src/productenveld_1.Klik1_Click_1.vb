' Responds to a press of Klik1 by looking up the current text of seven counter labels in a fixed
' table of expected positions, then moving the first label that matches to a hard-coded next
' value. Each table entry also sets a text flag to "1" and shows a check mark. Some entries also
' fill a result label and a multiplication caption. Control runs through one long ElseIf chain, so
' at most one counter changes per click. The only state read or written is control text and
' visibility. When nothing matches, error marks appear and the method returns before the audio
' step.
Partial Public Class productenveld_1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handles a click on Klik1. It finds the first counter label that holds a known step and moves
    ''' it on by one, for example "4" becomes "5". It then raises the matching flag label and shows
    ''' a right mark. If no branch matches, it shows the wrong marks instead. After a right answer it
    ''' may start the sound.
    ''' </summary>
    Private Sub Klik1_Click_1(sender As Object, e As EventArgs) Handles Klik1.Click
        ' Each test is plain string equality on Text, so "04" or "4 " would not match. A label's
        ' value is never parsed, and the next value is written as a literal, not computed from the
        ' old one.
        If lbTel1.Text = "4" Then
            lbTel1.Text = "5"
            ' Som1 is set, not incremented, so a second right click leaves it at "1". It records
            ' that a right step happened, not how many.
            Som1.Text = "1"
            ' Marks are only ever made visible in this method, never hidden. After a right click
            ' followed by a wrong one, goed1 and fout1 both show.
            goed1.Visible = True
        ElseIf lbTel1.Text = "7" Then
            lbTel1.Text = "8"
            Som1.Text = "1"
            goed1.Visible = True
        ElseIf lbTel1.Text = "34" Then
            lbTel1.Text = "35"
            Som1.Text = "1"
            goed1.Visible = True
        ElseIf lbTel1.Text = "37" Then
            lbTel1.Text = "38"
            Som1.Text = "1"
            goed1.Visible = True
        ElseIf lbTel1.Text = "61" Then
            lbTel1.Text = "62"
            Som1.Text = "1"
            goed1.Visible = True
        ElseIf lbTel1.Text = "88" Then
            ' Unlike the numeric steps, 88 becomes "88-", which matches no test in this chain. A
            ' further click with lbTel1 at "88-" falls through to the checks on the later labels.
            lbTel1.Text = "88-"
            ' These terminal steps set Hon1 instead of Som1, so Som1 keeps whatever text it
            ' already had.
            Hon1.Text = "1"
            goed1.Visible = True
        ElseIf lbTel1.Text = "91" Then
            lbTel1.Text = "92"
            Som1.Text = "1"
            goed1.Visible = True
        ElseIf lbTel1.Text = "118" Then
            lbTel1.Text = "118-"
            Hon1.Text = "1"
            goed1.Visible = True
        ElseIf lbTel2.Text = "7" Then
            lbTel2.Text = "8"
            Som1.Text = "1"
            goed1.Visible = True
        ElseIf lbTel2.Text = "10" Then
            lbTel2.Text = "11"
            Som1.Text = "1"
            goed1.Visible = True
        ElseIf lbTel2.Text = "34" Then
            lbTel2.Text = "35"
            Som1.Text = "1"
            goed1.Visible = True
        ElseIf lbTel2.Text = "67" Then
            lbTel2.Text = "68"
            Som1.Text = "1"
            goed1.Visible = True
        ElseIf lbTel2.Text = "70" Then
            lbTel2.Text = "71"
            Som1.Text = "1"
            goed1.Visible = True
        ElseIf lbTel2.Text = "94" Then
            lbTel2.Text = "95"
            Som1.Text = "1"
            goed1.Visible = True
        ElseIf lbTel3.Text = "10" Then
            lbTel3.Text = "11"
            Som1.Text = "1"
            goed1.Visible = True
        ElseIf lbTel3.Text = "13" Then
            lbTel3.Text = "14"
            Som1.Text = "1"
            goed1.Visible = True
        ElseIf lbTel3.Text = "16" Then
            lbTel3.Text = "17"
            Som1.Text = "1"
            goed1.Visible = True
        ElseIf lbTel3.Text = "34" Then
            lbTel3.Text = "35"
            Som1.Text = "1"
            goed1.Visible = True
        ElseIf lbTel3.Text = "37" Then
            lbTel3.Text = "38"
            Som1.Text = "1"
            goed1.Visible = True
        ElseIf lbTel3.Text = "70" Then
            lbTel3.Text = "71"
            Som1.Text = "1"
            goed1.Visible = True
        ElseIf lbTel3.Text = "73" Then
            lbTel3.Text = "74"
            Som1.Text = "1"
            goed1.Visible = True
        ElseIf lbTel3.Text = "76" Then
            lbTel3.Text = "77"
            Som1.Text = "1"
            goed1.Visible = True
        ElseIf lbTel3.Text = "94" Then
            lbTel3.Text = "95"
            Som1.Text = "1"
            goed1.Visible = True
        ElseIf lbTel3.Text = "97" Then
            lbTel3.Text = "98"
            Som1.Text = "1"
            goed1.Visible = True
        ElseIf lbTel3.Text = "20" Then
            lbTel3.Text = "21"
            ' Each of these branches writes a fixed product into a result label, sets Som2 instead
            ' of Som1 and shows goed2. The pairings are fixed: lb63 always goes with "7 x 3 = 21",
            ' lb27 with "3 x 7 = 21", and lb89 with "9 x 9 = 81".
            lb63.Text = "21"
            Som2.Text = "1"
            goed2.Visible = True
            raadx.Text = "7 x 3   =   21"
            ' goedx is the counterpart of foutx in the wrong branch. goed1 is not touched here, so
            ' its visibility reflects only earlier clicks.
            goedx.Visible = True
        ElseIf lbTel3.Text = "80" Then
            lbTel3.Text = "81"
            lb27.Text = "21"
            Som2.Text = "1"
            goed2.Visible = True
            raadx.Text = "3 x 7   =   21"
            goedx.Visible = True
        ElseIf lbTel4.Text = "4" Then
            lbTel4.Text = "5"
            Som1.Text = "1"
            goed1.Visible = True
        ElseIf lbTel4.Text = "34" Then
            lbTel4.Text = "35"
            Som1.Text = "1"
            goed1.Visible = True
        ElseIf lbTel4.Text = "64" Then
            lbTel4.Text = "65"
            Som1.Text = "1"
            goed1.Visible = True
        ElseIf lbTel4.Text = "94" Then
            lbTel4.Text = "95"
            Som1.Text = "1"
            goed1.Visible = True
        ElseIf lbTel4.Text = "8" Then
            lbTel4.Text = "9"
            lb27.Text = "21"
            Som2.Text = "1"
            goed2.Visible = True
            raadx.Text = "3 x 7   =   21"
            goedx.Visible = True
        ElseIf lbTel4.Text = "56" Then
            lbTel4.Text = "57"
            ' Example: lbTel4 at "56" becomes "57", lb89 shows "81" and raadx reads "9 x 9   =
            ' 81". The same result follows from "116" becoming "117".
            lb89.Text = "81"
            Som2.Text = "1"
            goed2.Visible = True
            raadx.Text = "9 x 9   =   81"
            goedx.Visible = True
        ElseIf lbTel4.Text = "68" Then
            lbTel4.Text = "69"
            lb63.Text = "21"
            Som2.Text = "1"
            goed2.Visible = True
            raadx.Text = "7 x 3   =   21"
            goedx.Visible = True
        ElseIf lbTel4.Text = "116" Then
            lbTel4.Text = "117"
            lb89.Text = "81"
            Som2.Text = "1"
            goed2.Visible = True
            raadx.Text = "9 x 9   =   81"
            goedx.Visible = True
        ElseIf lbTel5.Text = "7" Then
            lbTel5.Text = "8"
            Som1.Text = "1"
            goed1.Visible = True
        ElseIf lbTel5.Text = "10" Then
            lbTel5.Text = "11"
            Som1.Text = "1"
            goed1.Visible = True
        ElseIf lbTel5.Text = "13" Then
            lbTel5.Text = "14"
            Som1.Text = "1"
            goed1.Visible = True
        ElseIf lbTel5.Text = "16" Then
            lbTel5.Text = "17"
            Som1.Text = "1"
            goed1.Visible = True
        ElseIf lbTel5.Text = "37" Then
            lbTel5.Text = "38"
            Som1.Text = "1"
            goed1.Visible = True
        ElseIf lbTel5.Text = "40" Then
            lbTel5.Text = "41"
            Som1.Text = "1"
            goed1.Visible = True
        ElseIf lbTel5.Text = "55" Then
            lbTel5.Text = "56"
            Som1.Text = "1"
            goed1.Visible = True
        ElseIf lbTel5.Text = "58" Then
            lbTel5.Text = "59"
            Som1.Text = "1"
            goed1.Visible = True
        ElseIf lbTel5.Text = "61" Then
            lbTel5.Text = "62"
            Som1.Text = "1"
            goed1.Visible = True
        ElseIf lbTel5.Text = "64" Then
            lbTel5.Text = "65"
            Som1.Text = "1"
            goed1.Visible = True
        ElseIf lbTel5.Text = "94" Then
            lbTel5.Text = "95"
            Som1.Text = "1"
            goed1.Visible = True
        ElseIf lbTel5.Text = "100" Then
            lbTel5.Text = "101"
            Som1.Text = "1"
            goed1.Visible = True
        ElseIf lbTel5.Text = "106" Then
            lbTel5.Text = "107"
            Som1.Text = "1"
            goed1.Visible = True
        ElseIf lbTel5.Text = "115" Then
            lbTel5.Text = "116"
            Som1.Text = "1"
            goed1.Visible = True
        ElseIf lbTel6.Text = "7" Then
            lbTel6.Text = "8"
            Som1.Text = "1"
            goed1.Visible = True
        ElseIf lbTel6.Text = "10" Then
            lbTel6.Text = "11"
            Som1.Text = "1"
            goed1.Visible = True
        ElseIf lbTel6.Text = "19" Then
            lbTel6.Text = "20"
            Som1.Text = "1"
            goed1.Visible = True
        ElseIf lbTel6.Text = "22" Then
            lbTel6.Text = "23"
            Som1.Text = "1"
            goed1.Visible = True
        ElseIf lbTel6.Text = "37" Then
            lbTel6.Text = "38"
            Som1.Text = "1"
            goed1.Visible = True
        ElseIf lbTel6.Text = "40" Then
            lbTel6.Text = "41"
            Som1.Text = "1"
            goed1.Visible = True
        ElseIf lbTel6.Text = "55" Then
            lbTel6.Text = "56"
            Som1.Text = "1"
            goed1.Visible = True
        ElseIf lbTel6.Text = "58" Then
            lbTel6.Text = "59"
            Som1.Text = "1"
            goed1.Visible = True
        ElseIf lbTel6.Text = "106" Then
            lbTel6.Text = "107"
            Som1.Text = "1"
            goed1.Visible = True
        ElseIf lbTel6.Text = "62" Then
            lbTel6.Text = "63"
            lb27.Text = "21"
            Som2.Text = "1"
            goed2.Visible = True
            raadx.Text = "3 x 7   =   21"
            goedx.Visible = True
        ElseIf lbTel6.Text = "65" Then
            lbTel6.Text = "66"
            lb63.Text = "21"
            Som2.Text = "1"
            goed2.Visible = True
            raadx.Text = "7 x 3   =   21"
            goedx.Visible = True
        ElseIf lbTel6.Text = "98" Then
            lbTel6.Text = "99"
            lb89.Text = "81"
            Som2.Text = "1"
            goed2.Visible = True
            raadx.Text = "9 x 9   =   81"
            goedx.Visible = True
        ElseIf lbTel6.Text = "101" Then
            lbTel6.Text = "102"
            lb27.Text = "21"
            Som2.Text = "1"
            goed2.Visible = True
            raadx.Text = "3 x 7   =   21"
            goedx.Visible = True
        ElseIf lbTel7.Text = "19" Then
            lbTel7.Text = "20"
            Som1.Text = "1"
            goed1.Visible = True
        ElseIf lbTel7.Text = "22" Then
            lbTel7.Text = "23"
            Som1.Text = "1"
            goed1.Visible = True
        ElseIf lbTel7.Text = "37" Then
            lbTel7.Text = "38"
            Som1.Text = "1"
            goed1.Visible = True
        ElseIf lbTel7.Text = "40" Then
            lbTel7.Text = "41"
            Som1.Text = "1"
            goed1.Visible = True
        ElseIf lbTel7.Text = "55" Then
            lbTel7.Text = "56"
            Som1.Text = "1"
            goed1.Visible = True
        ElseIf lbTel7.Text = "58" Then
            lbTel7.Text = "59"
            Som1.Text = "1"
            goed1.Visible = True
        ElseIf lbTel7.Text = "97" Then
            lbTel7.Text = "97-"
            Hon1.Text = "1"
            goed1.Visible = True
        ElseIf lbTel7.Text = "62" Then
            lbTel7.Text = "63"
            lb27.Text = "21"
            Som2.Text = "1"
            goed2.Visible = True
            raadx.Text = "3 x 7   =   21"
            goedx.Visible = True
        ElseIf lbTel7.Text = "65" Then
            lbTel7.Text = "66"
            lb63.Text = "21"
            Som2.Text = "1"
            goed2.Visible = True
            raadx.Text = "7 x 3   =   21"
            goedx.Visible = True

        Else
            ' Reached when none of the seven labels holds a listed value. This includes a dashed
            ' terminal value, an empty Text, or any value written in another form.
            fout1.Visible = True
            foutx.Visible = True
            Exit Sub

        End If

        ' The visibility of aan works as the audio switch. This check runs after the branches; the
        ' wrong branch leaves the Sub before it, so the file is set for right answers only.
        If aan.Visible = True Then
            ' Assigned only when aan is visible. With aan hidden, audio keeps whatever URL it
            ' already had. The same file path is assigned on every right click.
            audio.URL() = "C:\Cyrono-cd\Geluiden\Media\goed4.wav"
        End If
    End Sub

End Class
