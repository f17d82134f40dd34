' Handles clicks on four answer controls by stepping several counters kept as text and revealing
' picture boxes. Each handler is one If/ElseIf chain that tests lbTel1, then lbTel2, then lbTel3,
' lbTel4 and lbTel5 against fixed string values. The first match adds one to that counter's text
' and shows a goed box plus goedx. When nothing matches, fout1, fout1a, fout1b and foutx are shown
' instead. The counters are shared by all handlers, so the value a counter holds after one click
' decides which handler accepts the next click, and no handler here ever hides a box.
Partial Public Class gelijke_producten
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The goed boxes fall into three columns: goed1 and goed2 go with lbTel1, lbTel2 and lbTel5,
    ''' the a-suffixed ones with lbTel3, and the b-suffixed ones with lbTel4.
    ''' </summary>
    Friend WithEvents goed3b As System.Windows.Forms.PictureBox
    Friend WithEvents goed2b As System.Windows.Forms.PictureBox
    Friend WithEvents goed1a As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' fout1a is one of the four boxes that every handler's Else branch shows together; no matched
    ''' branch shows it.
    ''' </summary>
    Friend WithEvents fout1a As System.Windows.Forms.PictureBox
    Friend WithEvents goed3a As System.Windows.Forms.PictureBox
    Friend WithEvents goed2a As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' The lbTel labels hold counter values as text, so a branch needs the exact string; a value
    ''' such as "05" or one with spaces matches no branch and falls to the Else.
    ''' </summary>
    Friend WithEvents lbTel5 As System.Windows.Forms.Label
    Friend WithEvents lbTel4 As System.Windows.Forms.Label
    Friend WithEvents lbTel1 As System.Windows.Forms.Label
    Friend WithEvents lbTel2 As System.Windows.Forms.Label
    Friend WithEvents lbTel3 As System.Windows.Forms.Label
    Friend WithEvents fout1 As System.Windows.Forms.PictureBox
    Friend WithEvents goed1 As System.Windows.Forms.PictureBox
    Friend WithEvents goed2 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' In the lbTel2 branches, an odd counter value writes the handler's digit to t0 and an even
    ''' value writes it to e0; no other branch touches these two labels.
    ''' </summary>
    Friend WithEvents e0 As System.Windows.Forms.Label
    Friend WithEvents t0 As System.Windows.Forms.Label

    ''' <summary>
    ''' Accepts lbTel1 at 13 to 15 and lbTel2 at a set of even values from 2 to 72; this is the only
    ''' handler with no lbTel3, lbTel4 or lbTel5 branches.
    ''' </summary>
    Private Sub Klik0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik0.Click
        ' lbTel1 is tested first, so while it holds 13 to 15 the lbTel2 branches below are not
        ' reached, even if lbTel2 also matches.
        If lbTel1.Text = "13" Then
            ' Starting at "13", three Klik0 clicks step lbTel1 to "14", "15" and "16", showing
            ' goed1, goed2 and goed1 in turn; at "16" none of these branches matches any more.
            lbTel1.Text = "14"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "14" Then
            lbTel1.Text = "15"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "15" Then
            lbTel1.Text = "16"
            goed1.Visible = True
            goedx.Visible = True


        ElseIf lbTel2.Text = "2" Then
            lbTel2.Text = "3"
            e0.Text = "0"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "4" Then
            lbTel2.Text = "5"
            e0.Text = "0"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "6" Then
            lbTel2.Text = "7"
            e0.Text = "0"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "8" Then
            lbTel2.Text = "9"
            e0.Text = "0"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "42" Then
            lbTel2.Text = "43"
            e0.Text = "0"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "44" Then
            lbTel2.Text = "45"
            e0.Text = "0"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "46" Then
            lbTel2.Text = "47"
            e0.Text = "0"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "48" Then
            lbTel2.Text = "49"
            e0.Text = "0"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "58" Then
            lbTel2.Text = "59"
            e0.Text = "0"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "60" Then
            lbTel2.Text = "61"
            e0.Text = "0"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "62" Then
            lbTel2.Text = "63"
            e0.Text = "0"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "64" Then
            lbTel2.Text = "65"
            e0.Text = "0"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "66" Then
            lbTel2.Text = "67"
            e0.Text = "0"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "68" Then
            lbTel2.Text = "69"
            e0.Text = "0"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "70" Then
            lbTel2.Text = "71"
            e0.Text = "0"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "72" Then
            lbTel2.Text = "73"
            e0.Text = "0"
            goed2.Visible = True
            goedx.Visible = True


        Else
            fout1.Visible = True
            fout1a.Visible = True
            fout1b.Visible = True
            foutx.Visible = True
        End If
    End Sub


    ''' <summary>
    ''' Accepts lbTel1 at 1 to 4, odd lbTel2 values 1 to 15 and 25 to 37, lbTel3 and lbTel4 at 3,
    ''' and five scattered lbTel5 values.
    ''' </summary>
    Private Sub Klik1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik1.Click
        ' lbTel1 "1" becomes "2" with goed1 shown; repeated Klik1 clicks then reach "5",
        ' alternating goed1 and goed2, and at "5" the chain falls through to the lbTel2 tests.
        If lbTel1.Text = "1" Then
            lbTel1.Text = "2"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "2" Then
            lbTel1.Text = "3"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "3" Then
            lbTel1.Text = "4"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "4" Then
            lbTel1.Text = "5"
            goed2.Visible = True
            goedx.Visible = True


        ElseIf lbTel2.Text = "1" Then
            lbTel2.Text = "2"
            t0.Text = "1"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "3" Then
            lbTel2.Text = "4"
            t0.Text = "1"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "5" Then
            lbTel2.Text = "6"
            t0.Text = "1"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "7" Then
            lbTel2.Text = "8"
            t0.Text = "1"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "9" Then
            lbTel2.Text = "10"
            t0.Text = "1"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "11" Then
            lbTel2.Text = "12"
            t0.Text = "1"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "13" Then
            lbTel2.Text = "14"
            t0.Text = "1"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "15" Then
            lbTel2.Text = "16"
            t0.Text = "1"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "25" Then
            lbTel2.Text = "26"
            t0.Text = "1"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "27" Then
            lbTel2.Text = "28"
            t0.Text = "1"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "29" Then
            lbTel2.Text = "30"
            t0.Text = "1"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "31" Then
            lbTel2.Text = "32"
            t0.Text = "1"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "33" Then
            lbTel2.Text = "34"
            t0.Text = "1"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "35" Then
            lbTel2.Text = "36"
            t0.Text = "1"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "37" Then
            lbTel2.Text = "38"
            t0.Text = "1"
            goed1.Visible = True
            goedx.Visible = True


        ElseIf lbTel3.Text = "3" Then
            lbTel3.Text = "4"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "3" Then
            lbTel4.Text = "4"
            goed1b.Visible = True
            goedx.Visible = True


        ElseIf lbTel5.Text = "1" Then
            lbTel5.Text = "2"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "14" Then
            lbTel5.Text = "15"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "19-" Then
            lbTel5.Text = "20"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "32" Then
            lbTel5.Text = "33"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "38" Then
            lbTel5.Text = "39"
            goed2.Visible = True
            goedx.Visible = True
        Else
            fout1.Visible = True
            fout1a.Visible = True
            fout1b.Visible = True
            foutx.Visible = True
        End If
    End Sub


    ''' <summary>
    ''' Accepts lbTel1 at 21 to 24, both odd and even lbTel2 values, the same six values for lbTel3
    ''' and lbTel4, and eight lbTel5 values.
    ''' </summary>
    Private Sub Klik2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik2.Click
        ' lbTel1 "21" to "24" step up by one, alternating goed1 and goed2; for example "23" gives
        ' "24" with goed1 shown.
        If lbTel1.Text = "21" Then
            lbTel1.Text = "22"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "22" Then
            lbTel1.Text = "23"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "23" Then
            lbTel1.Text = "24"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "24" Then
            lbTel1.Text = "25"
            goed2.Visible = True
            goedx.Visible = True


        ElseIf lbTel2.Text = "17" Then
            lbTel2.Text = "18"
            t0.Text = "2"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "19" Then
            lbTel2.Text = "20"
            t0.Text = "2"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "21" Then
            lbTel2.Text = "22"
            t0.Text = "2"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "23" Then
            lbTel2.Text = "24"
            t0.Text = "2"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "41" Then
            lbTel2.Text = "42"
            t0.Text = "2"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "43" Then
            lbTel2.Text = "44"
            t0.Text = "2"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "45" Then
            lbTel2.Text = "46"
            t0.Text = "2"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "47" Then
            lbTel2.Text = "48"
            t0.Text = "2"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "49" Then
            lbTel2.Text = "50"
            t0.Text = "2"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "51" Then
            lbTel2.Text = "52"
            t0.Text = "2"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "53" Then
            lbTel2.Text = "54"
            t0.Text = "2"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "55" Then
            lbTel2.Text = "56"
            t0.Text = "2"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "10" Then
            lbTel2.Text = "11"
            e0.Text = "2"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "12" Then
            lbTel2.Text = "13"
            e0.Text = "2"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "14" Then
            lbTel2.Text = "15"
            e0.Text = "2"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "16" Then
            lbTel2.Text = "17"
            e0.Text = "2"
            goed2.Visible = True
            goedx.Visible = True


        ElseIf lbTel3.Text = "5" Then
            lbTel3.Text = "6"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "6" Then
            lbTel3.Text = "7"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "13" Then
            lbTel3.Text = "14"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "43" Then
            lbTel3.Text = "44"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "53" Then
            lbTel3.Text = "54"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "73" Then
            lbTel3.Text = "74"
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "5" Then
            lbTel4.Text = "6"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "6" Then
            lbTel4.Text = "7"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "13" Then
            lbTel4.Text = "14"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "43" Then
            lbTel4.Text = "44"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "53" Then
            lbTel4.Text = "54"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "73" Then
            lbTel4.Text = "74"
            goed1b.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "4" Then
            lbTel5.Text = "5"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "5" Then
            lbTel5.Text = "6"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "15" Then
            lbTel5.Text = "16"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "16" Then
            lbTel5.Text = "17"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "22" Then
            lbTel5.Text = "23"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "24" Then
            lbTel5.Text = "25"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "39" Then
            lbTel5.Text = "40"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "41" Then
            lbTel5.Text = "42"
            goed1.Visible = True
            goedx.Visible = True
        Else
            fout1.Visible = True
            fout1a.Visible = True
            fout1b.Visible = True
            foutx.Visible = True
        End If
    End Sub


    ''' <summary>
    ''' Accepts lbTel1 at 33 to 35, odd lbTel2 values, lbTel3 and lbTel4 at seven values each, and
    ''' six lbTel5 values; it is the only handler that shows goed3a and goed3b.
    ''' </summary>
    Private Sub Klik3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik3.Click
        ' Only three lbTel1 values are listed, so "33" reaches "36" in three clicks, showing
        ' goed1, goed2 and goed1.
        If lbTel1.Text = "33" Then
            lbTel1.Text = "34"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "34" Then
            lbTel1.Text = "35"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "35" Then
            lbTel1.Text = "36"
            goed1.Visible = True
            goedx.Visible = True


        ElseIf lbTel2.Text = "57" Then
            lbTel2.Text = "58"
            t0.Text = "3"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "59" Then
            lbTel2.Text = "60"
            t0.Text = "3"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "61" Then
            lbTel2.Text = "62"
            t0.Text = "3"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "63" Then
            lbTel2.Text = "64"
            t0.Text = "3"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "73" Then
            lbTel2.Text = "74"
            t0.Text = "3"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "75" Then
            lbTel2.Text = "76"
            t0.Text = "3"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "77" Then
            lbTel2.Text = "78"
            t0.Text = "3"
            goed1.Visible = True
            goedx.Visible = True


        ElseIf lbTel3.Text = "23" Then
            lbTel3.Text = "24"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "44" Then
            lbTel3.Text = "45"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "47" Then
            lbTel3.Text = "48"
            goed3a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "54" Then
            lbTel3.Text = "55"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "57" Then
            lbTel3.Text = "58"
            goed3a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "64" Then
            lbTel3.Text = "65"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "67" Then
            lbTel3.Text = "68"
            goed3a.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "23" Then
            lbTel4.Text = "24"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "44" Then
            lbTel4.Text = "45"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "47" Then
            lbTel4.Text = "48"
            goed3b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "54" Then
            lbTel4.Text = "55"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "57" Then
            lbTel4.Text = "58"
            goed3b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "64" Then
            lbTel4.Text = "65"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "67" Then
            lbTel4.Text = "68"
            goed3b.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "3" Then
            lbTel5.Text = "4"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "7" Then
            lbTel5.Text = "8"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "12" Then
            lbTel5.Text = "13"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "26" Then
            lbTel5.Text = "27"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "27" Then
            lbTel5.Text = "28"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "33" Then
            lbTel5.Text = "34"
            goed1.Visible = True
            goedx.Visible = True
        Else
            fout1.Visible = True
            fout1a.Visible = True
            fout1b.Visible = True
            foutx.Visible = True
        End If
    End Sub


End Class
