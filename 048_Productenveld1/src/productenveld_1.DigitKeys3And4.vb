' Handles the 3 and 4 digit buttons of a board on which each product is entered one digit at a
' time. Seven labels, lbTel1 to lbTel7, act as step counters. Each click tests them in order and
' acts on the first one that holds a value listed for that button, so at most one counter moves
' per click. A first digit advances the counter and goes to Som1. A digit that finishes a product
' goes to Som2, fills the product's board label and shows the sum in raadx. Any other digit shows
' the error pictures and moves nothing, and only a right digit plays goed4.wav, when aan is
' visible.
Partial Public Class productenveld_1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handles a click on the 3 button. The step counters lbTel1 to lbTel7 are tested in order, and
    ''' only the first counter holding a listed value moves on. A digit that does not finish a
    ''' product writes to Som1 and shows goed1. A digit that finishes a product writes to Som2,
    ''' fills in its board label, shows the whole sum in raadx and shows goedx.
    ''' </summary>
    Private Sub Klik3_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles Klik3.Click
        ' Set only when no counter matched. The sound check at the end reads it, so no right
        ' branch needs a sound line of its own.
        Dim foutGeklikt As Boolean = False
        ' The counters are compared as exact text. A value that matches no branch, for example one
        ' with a space, counts as a wrong answer.
        If lbTel1.Text = "16" Then
            ' A first-digit step moves the counter by one and writes the digit to Som1. With the
            ' counter at "17", the next click is tested against what follows, not "16", so the
            ' same step cannot accept this digit twice.
            lbTel1.Text = "17"
            Som1.Text = "3"
            goed1.Visible = True
        ElseIf lbTel1.Text = "19" Then
            lbTel1.Text = "20"
            Som1.Text = "3"
            goed1.Visible = True
        ElseIf lbTel1.Text = "46" Then
            lbTel1.Text = "47"
            Som1.Text = "3"
            goed1.Visible = True
        ElseIf lbTel1.Text = "49" Then
            lbTel1.Text = "50"
            Som1.Text = "3"
            goed1.Visible = True
        ElseIf lbTel1.Text = "67" Then
            lbTel1.Text = "68"
            Som1.Text = "3"
            goed1.Visible = True
        ElseIf lbTel1.Text = "97" Then
            lbTel1.Text = "98"
            Som1.Text = "3"
            goed1.Visible = True
        ElseIf lbTel2.Text = "22" Then
            lbTel2.Text = "23"
            Som1.Text = "3"
            goed1.Visible = True
        ElseIf lbTel2.Text = "25" Then
            lbTel2.Text = "26"
            Som1.Text = "3"
            goed1.Visible = True
        ElseIf lbTel2.Text = "40" Then
            lbTel2.Text = "41"
            Som1.Text = "3"
            goed1.Visible = True
        ElseIf lbTel2.Text = "82" Then
            lbTel2.Text = "83"
            Som1.Text = "3"
            goed1.Visible = True
        ElseIf lbTel2.Text = "85" Then
            lbTel2.Text = "86"
            Som1.Text = "3"
            goed1.Visible = True
        ElseIf lbTel2.Text = "100" Then
            lbTel2.Text = "101"
            Som1.Text = "3"
            goed1.Visible = True
        ElseIf lbTel3.Text = "28" Then
            lbTel3.Text = "29"
            Som1.Text = "3"
            goed1.Visible = True
        ElseIf lbTel3.Text = "43" Then
            lbTel3.Text = "44"
            Som1.Text = "3"
            goed1.Visible = True
        ElseIf lbTel3.Text = "46" Then
            lbTel3.Text = "47"
            Som1.Text = "3"
            goed1.Visible = True
        ElseIf lbTel3.Text = "88" Then
            lbTel3.Text = "89"
            Som1.Text = "3"
            goed1.Visible = True
        ElseIf lbTel3.Text = "103" Then
            lbTel3.Text = "104"
            Som1.Text = "3"
            goed1.Visible = True
        ElseIf lbTel3.Text = "106" Then
            lbTel3.Text = "107"
            Som1.Text = "3"
            goed1.Visible = True
        ElseIf lbTel3.Text = "1" Then
            lbTel3.Text = "3"
            ' Each finishing branch writes the whole product, not just the clicked digit, into one
            ' board label. Here "3" goes into lb3.
            lb3.Text = "3"
            Som2.Text = "3"
            goed2.Visible = True
            ' raadx gets a fixed literal with three spaces around "=". A finishing branch for a
            ' new product must write its own text in the same layout.
            raadx.Text = "1 x 3   =   3"
            goedx.Visible = True
        ElseIf lbTel3.Text = "61" Then
            lbTel3.Text = "63"
            lb21.Text = "3"
            Som2.Text = "3"
            goed2.Visible = True
            raadx.Text = "3 x 1   =   3"
            goedx.Visible = True
        ElseIf lbTel4.Text = "13" Then
            lbTel4.Text = "14"
            Som1.Text = "3"
            goed1.Visible = True
        ElseIf lbTel4.Text = "40" Then
            lbTel4.Text = "41"
            Som1.Text = "3"
            goed1.Visible = True
        ElseIf lbTel4.Text = "73" Then
            lbTel4.Text = "74"
            Som1.Text = "3"
            goed1.Visible = True
        ElseIf lbTel4.Text = "100" Then
            lbTel4.Text = "101"
            Som1.Text = "3"
            goed1.Visible = True
        ElseIf lbTel4.Text = "26" Then
            ' The last digit of 63 is 3, so a right click on this button at step 26 completes 9 x
            ' 7. The counter goes from 26 to 27.
            lbTel4.Text = "27"
            lb87.Text = "63"
            Som2.Text = "3"
            goed2.Visible = True
            raadx.Text = "9 x 7   =   63"
            goedx.Visible = True
        ElseIf lbTel4.Text = "50" Then
            lbTel4.Text = "51"
            lb69.Text = "63"
            Som2.Text = "3"
            goed2.Visible = True
            raadx.Text = "7 x 9   =   63"
            goedx.Visible = True
        ElseIf lbTel4.Text = "86" Then
            lbTel4.Text = "87"
            lb69.Text = "63"
            Som2.Text = "3"
            goed2.Visible = True
            raadx.Text = "7 x 9   =   63"
            goedx.Visible = True
        ElseIf lbTel4.Text = "110" Then
            lbTel4.Text = "111"
            lb87.Text = "63"
            Som2.Text = "3"
            goed2.Visible = True
            raadx.Text = "9 x 7   =   63"
            goedx.Visible = True
        ElseIf lbTel5.Text = "31" Then
            lbTel5.Text = "32"
            Som1.Text = "3"
            goed1.Visible = True
        ElseIf lbTel5.Text = "34" Then
            lbTel5.Text = "35"
            Som1.Text = "3"
            goed1.Visible = True
        ElseIf lbTel5.Text = "43" Then
            lbTel5.Text = "44"
            Som1.Text = "3"
            goed1.Visible = True
        ElseIf lbTel5.Text = "46" Then
            lbTel5.Text = "47"
            Som1.Text = "3"
            goed1.Visible = True
        ElseIf lbTel6.Text = "43" Then
            lbTel6.Text = "44"
            Som1.Text = "3"
            goed1.Visible = True
        ElseIf lbTel6.Text = "46" Then
            lbTel6.Text = "47"
            Som1.Text = "3"
            goed1.Visible = True
        ElseIf lbTel6.Text = "67" Then
            lbTel6.Text = "68"
            Som1.Text = "3"
            goed1.Visible = True
        ElseIf lbTel6.Text = "70" Then
            lbTel6.Text = "71"
            Som1.Text = "3"
            goed1.Visible = True
        ElseIf lbTel6.Text = "94" Then
            lbTel6.Text = "95"
            Som1.Text = "3"
            goed1.Visible = True
        ElseIf lbTel6.Text = "50" Then
            lbTel6.Text = "51"
            lb69.Text = "63"
            Som2.Text = "3"
            goed2.Visible = True
            raadx.Text = "7 x 9   =   63"
            goedx.Visible = True
        ElseIf lbTel6.Text = "53" Then
            lbTel6.Text = "54"
            lb87.Text = "63"
            Som2.Text = "3"
            goed2.Visible = True
            raadx.Text = "9 x 7   =   63"
            goedx.Visible = True
        ElseIf lbTel7.Text = "25" Then
            lbTel7.Text = "26"
            Som1.Text = "3"
            goed1.Visible = True
        ElseIf lbTel7.Text = "28" Then
            lbTel7.Text = "29"
            Som1.Text = "3"
            goed1.Visible = True
        ElseIf lbTel7.Text = "109" Then
            lbTel7.Text = "110"
            Som1.Text = "3"
            goed1.Visible = True
        ElseIf lbTel7.Text = "74" Then
            lbTel7.Text = "75"
            lb87.Text = "63"
            Som2.Text = "3"
            goed2.Visible = True
            raadx.Text = "9 x 7   =   63"
            goedx.Visible = True
        ElseIf lbTel7.Text = "77" Then
            lbTel7.Text = "78"
            lb69.Text = "63"
            Som2.Text = "3"
            goed2.Visible = True
            raadx.Text = "7 x 9   =   63"
            goedx.Visible = True
        ElseIf lbTel7.Text = "101" Then
            lbTel7.Text = "102"
            lb87.Text = "63"
            Som2.Text = "3"
            goed2.Visible = True
            raadx.Text = "9 x 7   =   63"
            goedx.Visible = True
        Else
            ' No counter matched, so the digit is wrong. No counter changes, and the pupil stays
            ' on the same step to try again.
            fout1.Visible = True
            foutx.Visible = True
            foutGeklikt = True
        End If

        ' This plays only after a right digit, and only when aan is visible.
        If aan.Visible = True AndAlso Not foutGeklikt Then
            ' Setting URL loads the file. With the player's default autoStart it begins playing at
            ' once.
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed4.wav"
        End If
    End Sub

    ''' <summary>
    ''' Handles a click on the 4 button. It keeps the same rules as the 3 button: the counters are
    ''' tested in order, the first match wins, a first digit goes to Som1, and a last digit goes to
    ''' Som2, the board and raadx.
    ''' </summary>
    Private Sub Klik4_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles Klik4.Click
        ' Local to this click, so a mistake on an earlier click has no effect on this click's
        ' sound.
        Dim foutGeklikt As Boolean = False
        ' For lbTel1 the 4 is only a first digit. Each of its six values here writes Som1 and
        ' shows goed1, as on the 3 button.
        If lbTel1.Text = "22" Then
            lbTel1.Text = "23"
            Som1.Text = "4"
            goed1.Visible = True
        ElseIf lbTel1.Text = "25" Then
            lbTel1.Text = "26"
            Som1.Text = "4"
            goed1.Visible = True
        ElseIf lbTel1.Text = "52" Then
            lbTel1.Text = "53"
            Som1.Text = "4"
            goed1.Visible = True
        ElseIf lbTel1.Text = "55" Then
            lbTel1.Text = "56"
            Som1.Text = "4"
            goed1.Visible = True
        ElseIf lbTel1.Text = "70" Then
            lbTel1.Text = "71"
            Som1.Text = "4"
            goed1.Visible = True
        ElseIf lbTel1.Text = "100" Then
            lbTel1.Text = "101"
            Som1.Text = "4"
            goed1.Visible = True
        ElseIf lbTel2.Text = "28" Then
            lbTel2.Text = "29"
            Som1.Text = "4"
            goed1.Visible = True
        ElseIf lbTel2.Text = "43" Then
            lbTel2.Text = "44"
            Som1.Text = "4"
            goed1.Visible = True
        ElseIf lbTel2.Text = "46" Then
            lbTel2.Text = "47"
            Som1.Text = "4"
            goed1.Visible = True
        ElseIf lbTel2.Text = "88" Then
            lbTel2.Text = "89"
            Som1.Text = "4"
            goed1.Visible = True
        ElseIf lbTel2.Text = "103" Then
            lbTel2.Text = "104"
            Som1.Text = "4"
            goed1.Visible = True
        ElseIf lbTel2.Text = "106" Then
            lbTel2.Text = "107"
            Som1.Text = "4"
            goed1.Visible = True
        ElseIf lbTel2.Text = "1" Then
            lbTel2.Text = "3"
            lb4.Text = "4"
            Som2.Text = "4"
            goed2.Visible = True
            raadx.Text = "1 x 4   =   4"
            goedx.Visible = True
        ElseIf lbTel2.Text = "17" Then
            ' The last digit of 24 is 4, so this click finishes 6 x 4 and moves the counter from
            ' 17 to 18.
            lbTel2.Text = "18"
            lb54.Text = "24"
            Som2.Text = "4"
            goed2.Visible = True
            raadx.Text = "6 x 4   =   24"
            goedx.Visible = True
        ELseIf lbTel2.Text = "38" Then
            lbTel2.Text = "39"
            lb28.Text = "24"
            Som2.Text = "4"
            goed2.Visible = True
            raadx.Text = "3 x 8   =   24"
            goedx.Visible = True
        ElseIf lbTel2.Text = "53" Then
            lbTel2.Text = "54"
            lb78.Text = "64"
            Som2.Text = "4"
            goed2.Visible = True
            raadx.Text = "8 x 8   =   64"
            goedx.Visible = True
        ElseIf lbTel2.Text = "61" Then
            ' Here 4 x 1 = 4 has one digit, so the counter skips from 61 to 63.
            lbTel2.Text = "63"
            lb31.Text = "4"
            Som2.Text = "4"
            goed2.Visible = True
            raadx.Text = "4 x 1   =   4"
            goedx.Visible = True
        ElseIf lbTel2.Text = "77" Then
            lbTel2.Text = "78"
            lb36.Text = "24"
            Som2.Text = "4"
            goed2.Visible = True
            raadx.Text = "4 x 6   =   24"
            goedx.Visible = True
        ElseIf lbTel2.Text = "98" Then
            lbTel2.Text = "99"
            lb73.Text = "24"
            Som2.Text = "4"
            goed2.Visible = True
            raadx.Text = "8 x 3   =   24"
            goedx.Visible = True
        ElseIf lbTel2.Text = "113" Then
            lbTel2.Text = "114"
            lb78.Text = "64"
            Som2.Text = "4"
            goed2.Visible = True
            raadx.Text = "8 x 8   =   64"
            goedx.Visible = True
        ElseIf lbTel3.Text = "49" Then
            lbTel3.Text = "50"
            Som1.Text = "4"
            goed1.Visible = True
        ElseIf lbTel3.Text = "52" Then
            lbTel3.Text = "53"
            Som1.Text = "4"
            goed1.Visible = True
        ElseIf lbTel3.Text = "109" Then
            lbTel3.Text = "110"
            Som1.Text = "4"
            goed1.Visible = True
        ElseIf lbTel3.Text = "112" Then
            lbTel3.Text = "113"
            Som1.Text = "4"
            goed1.Visible = True
        ElseIf lbTel3.Text = "23" Then
            lbTel3.Text = "24"
            lb73.Text = "24"
            Som2.Text = "4"
            goed2.Visible = True
            raadx.Text = "8 x 3   =   24"
            goedx.Visible = True
        ElseIf lbTel3.Text = "41" Then
            lbTel3.Text = "42"
            lb36.Text = "24"
            Som2.Text = "4"
            goed2.Visible = True
            raadx.Text = "4 x 6   =   24"
            goedx.Visible = True
        ElseIf lbTel3.Text = "56" Then
            ' 9 x 6 and 6 x 9 both give 54 but fill different labels, lb86 here and lb59 at "116",
            ' so each order of the factors has its own board label.
            lbTel3.Text = "57"
            lb86.Text = "54"
            Som2.Text = "4"
            goed2.Visible = True
            raadx.Text = "9 x 6   =   54"
            goedx.Visible = True
        ElseIf lbTel3.Text = "83" Then
            lbTel3.Text = "84"
            lb28.Text = "24"
            Som2.Text = "4"
            goed2.Visible = True
            raadx.Text = "3 x 8   =   24"
            goedx.Visible = True
        ElseIf lbTel3.Text = "101" Then
            lbTel3.Text = "102"
            lb54.Text = "24"
            Som2.Text = "4"
            goed2.Visible = True
            raadx.Text = "6 x 4   =   24"
            goedx.Visible = True
        ElseIf lbTel3.Text = "116" Then
            lbTel3.Text = "117"
            lb59.Text = "54"
            Som2.Text = "4"
            goed2.Visible = True
            raadx.Text = "6 x 9   =   54"
            goedx.Visible = True
        ElseIf lbTel4.Text = "16" Then
            lbTel4.Text = "17"
            Som1.Text = "4"
            goed1.Visible = True
        ElseIf lbTel4.Text = "19" Then
            lbTel4.Text = "20"
            Som1.Text = "4"
            goed1.Visible = True
        ElseIf lbTel4.Text = "43" Then
            lbTel4.Text = "44"
            Som1.Text = "4"
            goed1.Visible = True
        ElseIf lbTel4.Text = "76" Then
            lbTel4.Text = "77"
            Som1.Text = "4"
            goed1.Visible = True
        ElseIf lbTel4.Text = "79" Then
            lbTel4.Text = "80"
            Som1.Text = "4"
            goed1.Visible = True
        ElseIf lbTel4.Text = "103" Then
            lbTel4.Text = "104"
            Som1.Text = "4"
            goed1.Visible = True
        ElseIf lbTel4.Text = "5" Then
            lbTel4.Text = "6"
            lb17.Text = "14"
            Som2.Text = "4"
            goed2.Visible = True
            raadx.Text = "2 x 7   =   14"
            goedx.Visible = True
        ElseIf lbTel4.Text = "47" Then
            lbTel4.Text = "48"
            lb59.Text = "54"
            Som2.Text = "4"
            goed2.Visible = True
            raadx.Text = "6 x 9   =   54"
            goedx.Visible = True
        ElseIf lbTel4.Text = "65" Then
            lbTel4.Text = "66"
            lb62.Text = "14"
            Som2.Text = "4"
            goed2.Visible = True
            raadx.Text = "7 x 2   =   14"
            goedx.Visible = True
        ElseIf lbTel4.Text = "107" Then
            lbTel4.Text = "108"
            lb86.Text = "54"
            Som2.Text = "4"
            goed2.Visible = True
            raadx.Text = "9 x 6   =   54"
            goedx.Visible = True
        ElseIf lbTel5.Text = "79" Then
            lbTel5.Text = "80"
            Som1.Text = "4"
            goed1.Visible = True
        ElseIf lbTel5.Text = "82" Then
            lbTel5.Text = "83"
            Som1.Text = "4"
            goed1.Visible = True
        ElseIf lbTel5.Text = "109" Then
            lbTel5.Text = "110"
            Som1.Text = "4"
            goed1.Visible = True
        ElseIf lbTel5.Text = "26" Then
            ' lbTel5 finishes five different facts on this button, and reaches 14 twice in a row:
            ' 2 x 7 at "62" into lb17, then 7 x 2 at "65" into lb62.
            lbTel5.Text = "27"
            lb54.Text = "24"
            Som2.Text = "4"
            goed2.Visible = True
            raadx.Text = "6 x 4   =   24"
            goedx.Visible = True
        ElseIf lbTel5.Text = "29" Then
            lbTel5.Text = "30"
            lb36.Text = "24"
            Som2.Text = "4"
            goed2.Visible = True
            raadx.Text = "4 x 6   =   24"
            goedx.Visible = True
        ElseIf lbTel5.Text = "62" Then
            lbTel5.Text = "63"
            lb17.Text = "14"
            Som2.Text = "4"
            goed2.Visible = True
            raadx.Text = "2 x 7   =   14"
            goedx.Visible = True
        ElseIf lbTel5.Text = "65" Then
            lbTel5.Text = "66"
            lb62.Text = "14"
            Som2.Text = "4"
            goed2.Visible = True
            raadx.Text = "7 x 2   =   14"
            goedx.Visible = True
        ElseIf lbTel5.Text = "91" Then
            ' Here 2 x 2 = 4 has one digit, so the counter skips from 91 to 93.
            lbTel5.Text = "93"
            lb12.Text = "4"
            Som2.Text = "4"
            goed2.Visible = True
            raadx.Text = "2 x 2   =   4"
            goedx.Visible = True
        ElseIf lbTel5.Text = "98" Then
            lbTel5.Text = "99"
            lb78.Text = "64"
            Som2.Text = "4"
            goed2.Visible = True
            raadx.Text = "8 x 8   =   64"
            goedx.Visible = True
        ElseIf lbTel6.Text = "25" Then
            lbTel6.Text = "26"
            Som1.Text = "4"
            goed1.Visible = True
        ElseIf lbTel6.Text = "28" Then
            lbTel6.Text = "29"
            Som1.Text = "4"
            goed1.Visible = True
        ElseIf lbTel6.Text = "73" Then
            lbTel6.Text = "74"
            Som1.Text = "4"
            goed1.Visible = True
        ElseIf lbTel6.Text = "76" Then
            lbTel6.Text = "77"
            Som1.Text = "4"
            goed1.Visible = True
        ElseIf lbTel6.Text = "79" Then
            lbTel6.Text = "80"
            Som1.Text = "4"
            goed1.Visible = True
        ElseIf lbTel6.Text = "82" Then
            lbTel6.Text = "83"
            Som1.Text = "4"
            goed1.Visible = True
        ElseIf lbTel6.Text = "115" Then
            lbTel6.Text = "116"
            Som1.Text = "4"
            goed1.Visible = True
        ElseIf lbTel6.Text = "118" Then
            lbTel6.Text = "119"
            Som1.Text = "4"
            goed1.Visible = True
        ElseIf lbTel6.Text = "32" Then
            lbTel6.Text = "33"
            lb86.Text = "54"
            Som2.Text = "4"
            goed2.Visible = True
            raadx.Text = "9 x 6   =   54"
            goedx.Visible = True
        ElseIf lbTel6.Text = "35" Then
            lbTel6.Text = "36"
            lb59.Text = "54"
            Som2.Text = "4"
            goed2.Visible = True
            raadx.Text = "6 x 9   =   54"
            goedx.Visible = True
        ElseIf lbTel6.Text = "86" Then
            lbTel6.Text = "87"
            lb73.Text = "24"
            Som2.Text = "4"
            goed2.Visible = True
            raadx.Text = "8 x 3   =   24"
            goedx.Visible = True
        ElseIf lbTel6.Text = "89" Then
            lbTel6.Text = "90"
            lb28.Text = "24"
            Som2.Text = "4"
            goed2.Visible = True
            raadx.Text = "3 x 8   =   24"
            goedx.Visible = True
        ElseIf lbTel6.Text = "110" Then
            lbTel6.Text = "111"
            lb59.Text = "54"
            Som2.Text = "4"
            goed2.Visible = True
            raadx.Text = "6 x 9   =   54"
            goedx.Visible = True
        ElseIf lbTel6.Text = "113" Then
            lbTel6.Text = "114"
            lb36.Text = "24"
            Som2.Text = "4"
            goed2.Visible = True
            raadx.Text = "4 x 6   =   24"
            goedx.Visible = True
        ElseIf lbTel7.Text = "31" Then
            lbTel7.Text = "32"
            Som1.Text = "4"
            goed1.Visible = True
        ElseIf lbTel7.Text = "34" Then
            lbTel7.Text = "35"
            Som1.Text = "4"
            goed1.Visible = True
        ElseIf lbTel7.Text = "67" Then
            lbTel7.Text = "68"
            Som1.Text = "4"
            goed1.Visible = True
        ElseIf lbTel7.Text = "70" Then
            lbTel7.Text = "71"
            Som1.Text = "4"
            goed1.Visible = True
        ElseIf lbTel7.Text = "94" Then
            lbTel7.Text = "95"
            Som1.Text = "4"
            goed1.Visible = True
        ElseIf lbTel7.Text = "103" Then
            lbTel7.Text = "104"
            Som1.Text = "4"
            goed1.Visible = True
        ElseIf lbTel7.Text = "112" Then
            lbTel7.Text = "113"
            Som1.Text = "4"
            goed1.Visible = True
        ElseIf lbTel7.Text = "118" Then
            lbTel7.Text = "119"
            Som1.Text = "4"
            goed1.Visible = True
        ElseIf lbTel7.Text = "38" Then
            lbTel7.Text = "39"
            lb17.Text = "14"
            Som2.Text = "4"
            goed2.Visible = True
            raadx.Text = "2 x 7   =   14"
            goedx.Visible = True
        Else
            ' This nested If acts as one more ElseIf. The wrong-answer handling below still runs
            ' only when no counter matched.
            If lbTel7.Text = "41" Then
                ' 7 x 2 = 14 ends in 4, so the click at "41" fills lb62 with the whole product and
                ' moves lbTel7 to "42".
                lbTel7.Text = "42"
                lb62.Text = "14"
                Som2.Text = "4"
                goed2.Visible = True
                raadx.Text = "7 x 2   =   14"
                goedx.Visible = True
            Else
                ' Nothing advances on a wrong digit, so the pupil can retry the same step.
                fout1.Visible = True
                foutx.Visible = True
                foutGeklikt = True
            End If
        End If

        ' This sound follows only right clicks, and plays only when aan is visible.
        If aan.Visible = True AndAlso Not foutGeklikt Then
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed4.wav"
        End If
    End Sub
End Class
