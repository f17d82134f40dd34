' Two digit buttons of a multiplication drill form, 5 and 6, are checked against a set of step
' counters held as text in the labels lbTel1 to lbTel7. Each handler runs one long If/ElseIf chain
' that compares those counters with fixed step values. The first match advances its counter, shows
' the pressed digit in Som1 or Som2 with a matching goed marker, and on Som2 steps also writes the
' finished product into a grid label and the equation into raadx. A press that matches no step
' shows the fout markers and returns before the sound code runs.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports System.Data.SqlServerCe
Partial Public Class productenveld_1
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Handles a press of the 5 button. The chain is ordered by counter, lbTel1 first and lbTel7
    ''' last, so a counter is consulted only when every earlier counter holds none of its listed
    ''' values. The first matching branch wins, and each branch changes only its own counter.
    ''' Comparisons are exact string matches, so a counter text such as "08" or " 8" matches no
    ''' branch and counts as a wrong press.
    ''' </summary>
    Private Sub Klik5_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik5.Click
        ' Som1 steps only advance the counter by one, show the digit in Som1 and show goed1. They
        ' write no product and leave raadx and goedx unchanged.
        If lbTel1.Text = "28" Then
            lbTel1.Text = "29"
            Som1.Text = "5"
            goed1.Visible = True
        ElseIf lbTel1.Text = "58" Then
            lbTel1.Text = "59"
            Som1.Text = "5"
            goed1.Visible = True
        ElseIf lbTel1.Text = "73" Then
            lbTel1.Text = "74"
            Som1.Text = "5"
            goed1.Visible = True
        ElseIf lbTel1.Text = "103" Then
            lbTel1.Text = "104"
            Som1.Text = "5"
            goed1.Visible = True

        ElseIf lbTel1.Text = "1" Then
            ' Two-digit products advance the counter by one and one-digit products advance it by
            ' two. Here the product 1 x 5 = 5 has a single digit, so the counter goes from 1
            ' straight to 3. The same holds for every jump of two in both handlers: 5, or 6 from 2
            ' x 3, 3 x 2, 1 x 6 and 6 x 1.
            lbTel1.Text = "3"
            lb5.Text = "5"
            Som2.Text = "5"
            goed2.Visible = True
            raadx.Text = "1 x 5   =   5"
            goedx.Visible = True
        ElseIf lbTel1.Text = "8" Then
            lbTel1.Text = "9"
            ' Worked example with lbTel1 at "8": pressing 5 sets lbTel1 to "9", puts 15 into lb25,
            ' shows 5 in Som2 and writes "3 x 5 = 15" into raadx. On every Som2 step the typed
            ' digit is the last digit of the product written, as 5 is for 15.
            lb25.Text = "15"
            Som2.Text = "5"
            goed2.Visible = True
            raadx.Text = "3 x 5   =   15"
            goedx.Visible = True
        ElseIf lbTel1.Text = "14" Then
            lbTel1.Text = "15"
            lb45.Text = "25"
            Som2.Text = "5"
            goed2.Visible = True
            raadx.Text = "5 x 5   =   25"
            goedx.Visible = True
        ElseIf lbTel1.Text = "20" Then
            lbTel1.Text = "21"
            lb65.Text = "35"
            Som2.Text = "5"
            goed2.Visible = True
            raadx.Text = "7 x 5   =   35"
            goedx.Visible = True
        ElseIf lbTel1.Text = "26" Then
            lbTel1.Text = "27"
            lb85.Text = "45"
            Som2.Text = "5"
            goed2.Visible = True
            raadx.Text = "9 x 5   =   45"
            goedx.Visible = True
        ElseIf lbTel1.Text = "31" Then
            lbTel1.Text = "33"
            ' From lbTel1 value 31 the factors swap, giving 5 x 1, 5 x 3, 5 x 5, 5 x 7 and 5 x 9.
            ' The values before 31 gave 1 x 5, 3 x 5, 5 x 5, 7 x 5 and 9 x 5. Both 5 x 5 steps
            ' write into the same label, lb45.
            lb41.Text = "5"
            Som2.Text = "5"
            goed2.Visible = True
            raadx.Text = "5 x 1   =   5"
            goedx.Visible = True
        ElseIf lbTel1.Text = "38" Then
            lbTel1.Text = "39"
            lb43.Text = "15"
            Som2.Text = "5"
            goed2.Visible = True
            raadx.Text = "5 x 3   =   15"
            goedx.Visible = True
        ElseIf lbTel1.Text = "44" Then
            lbTel1.Text = "45"
            lb45.Text = "25"
            Som2.Text = "5"
            goed2.Visible = True
            raadx.Text = "5 x 5   =   25"
            goedx.Visible = True
        ElseIf lbTel1.Text = "50" Then
            lbTel1.Text = "51"
            lb47.Text = "35"
            Som2.Text = "5"
            goed2.Visible = True
            raadx.Text = "5 x 7   =   35"
            goedx.Visible = True
        ElseIf lbTel1.Text = "56" Then
            lbTel1.Text = "57"
            lb49.Text = "45"
            Som2.Text = "5"
            goed2.Visible = True
            raadx.Text = "5 x 9   =   45"
            goedx.Visible = True

        ElseIf lbTel2.Text = "49" Then
            ' lbTel2 is reached only when lbTel1 holds none of the values tested above. If lbTel1
            ' happens to sit on a listed value, that branch runs instead and lbTel2 is left
            ' unchanged.
            lbTel2.Text = "50"
            Som1.Text = "5"
            goed1.Visible = True
        ElseIf lbTel2.Text = "109" Then
            lbTel2.Text = "110"
            Som1.Text = "5"
            goed1.Visible = True

        ElseIf lbTel3.Text = "55" Then
            lbTel3.Text = "56"
            Som1.Text = "5"
            goed1.Visible = True
        ElseIf lbTel3.Text = "115" Then
            lbTel3.Text = "116"
            Som1.Text = "5"
            goed1.Visible = True

        ElseIf lbTel3.Text = "14" Then
            ' Precedence example: if lbTel1 and lbTel3 both read "14", the lbTel1 branch runs. It
            ' writes 25 into lb45, and lbTel3 stays at 14 for a later press. Values tested under
            ' different counters therefore do not conflict, but their order in the chain decides
            ' which one moves.
            lbTel3.Text = "15"
            lb43.Text = "15"
            Som2.Text = "5"
            goed2.Visible = True
            raadx.Text = "5 x 3   =   15"
            goedx.Visible = True
        ElseIf lbTel3.Text = "74" Then
            lbTel3.Text = "75"
            lb25.Text = "15"
            Som2.Text = "5"
            goed2.Visible = True
            raadx.Text = "3 x 5   =   15"
            goedx.Visible = True

        ElseIf lbTel4.Text = "22" Then
            ' lbTel4 Som1 steps come in pairs 60 apart, 22 with 82 and 46 with 106. The same
            ' spacing appears under other counters too.
            lbTel4.Text = "23"
            Som1.Text = "5"
            goed1.Visible = True
        ElseIf lbTel4.Text = "46" Then
            lbTel4.Text = "47"
            Som1.Text = "5"
            goed1.Visible = True
        ElseIf lbTel4.Text = "82" Then
            lbTel4.Text = "83"
            Som1.Text = "5"
            goed1.Visible = True
        ElseIf lbTel4.Text = "106" Then
            lbTel4.Text = "107"
            Som1.Text = "5"
            goed1.Visible = True

        ElseIf lbTel4.Text = "14" Then
            ' lb47 is also written by the lbTel1 and lbTel7 branches for 5 x 7. Whichever branch
            ' runs last leaves 35 there, because each branch writes the same text.
            lbTel4.Text = "15"
            lb47.Text = "35"
            Som2.Text = "5"
            goed2.Visible = True
            raadx.Text = "5 x 7   =   35"
            goedx.Visible = True
        ElseIf lbTel4.Text = "44" Then
            lbTel4.Text = "45"
            lb49.Text = "45"
            Som2.Text = "5"
            goed2.Visible = True
            raadx.Text = "5 x 9   =   45"
            goedx.Visible = True
        ElseIf lbTel4.Text = "74" Then
            lbTel4.Text = "75"
            lb65.Text = "35"
            Som2.Text = "5"
            goed2.Visible = True
            raadx.Text = "7 x 5   =   35"
            goedx.Visible = True
        ElseIf lbTel4.Text = "104" Then
            lbTel4.Text = "105"
            lb85.Text = "45"
            Som2.Text = "5"
            goed2.Visible = True
            raadx.Text = "9 x 5   =   45"
            goedx.Visible = True

        ElseIf lbTel5.Text = "49" Then
            ' lbTel5 and the counters below it take 5 only on Som1 steps, apart from lbTel6 and
            ' lbTel7. The values 49 and 52 sit three apart, as 31 and 34 do under lbTel6.
            lbTel5.Text = "50"
            Som1.Text = "5"
            goed1.Visible = True
        ElseIf lbTel5.Text = "52" Then
            lbTel5.Text = "53"
            Som1.Text = "5"
            goed1.Visible = True
        ElseIf lbTel5.Text = "118" Then
            lbTel5.Text = "119"
            Som1.Text = "5"
            goed1.Visible = True

        ElseIf lbTel6.Text = "31" Then
            lbTel6.Text = "32"
            Som1.Text = "5"
            goed1.Visible = True
        ElseIf lbTel6.Text = "34" Then
            lbTel6.Text = "35"
            Som1.Text = "5"
            goed1.Visible = True
        ElseIf lbTel6.Text = "109" Then
            lbTel6.Text = "110"
            Som1.Text = "5"
            goed1.Visible = True

        ElseIf lbTel6.Text = "56" Then
            ' lbTel6 Som2 steps at 56 and 59 give 3 x 5 and then 5 x 3. At 80 and 83 they give 5 x
            ' 9 and then 9 x 5. Paired factor orders therefore sit three steps apart on the same
            ' counter.
            lbTel6.Text = "57"
            lb25.Text = "15"
            Som2.Text = "5"
            goed2.Visible = True
            raadx.Text = "3 x 5   =   15"
            goedx.Visible = True
        ElseIf lbTel6.Text = "59" Then
            lbTel6.Text = "60"
            lb43.Text = "15"
            Som2.Text = "5"
            goed2.Visible = True
            raadx.Text = "5 x 3   =   15"
            goedx.Visible = True
        ElseIf lbTel6.Text = "80" Then
            lbTel6.Text = "81"
            lb49.Text = "45"
            Som2.Text = "5"
            goed2.Visible = True
            raadx.Text = "5 x 9   =   45"
            goedx.Visible = True
        ElseIf lbTel6.Text = "83" Then
            lbTel6.Text = "84"
            lb85.Text = "45"
            Som2.Text = "5"
            goed2.Visible = True
            raadx.Text = "9 x 5   =   45"
            goedx.Visible = True

        ElseIf lbTel7.Text = "49" Then
            ' lbTel7 carries the most steps for this button, Som1 at 49, 52 and 106 and Som2
            ' further down. Because it is tested last, any match under an earlier counter takes
            ' precedence over all of them.
            lbTel7.Text = "50"
            Som1.Text = "5"
            goed1.Visible = True
        ElseIf lbTel7.Text = "52" Then
            lbTel7.Text = "53"
            Som1.Text = "5"
            goed1.Visible = True
        ElseIf lbTel7.Text = "106" Then
            lbTel7.Text = "107"
            Som1.Text = "5"
            goed1.Visible = True

        ElseIf lbTel7.Text = "26" Then
            lbTel7.Text = "27"
            lb65.Text = "35"
            Som2.Text = "5"
            goed2.Visible = True
            raadx.Text = "7 x 5   =   35"
            goedx.Visible = True
        ElseIf lbTel7.Text = "29" Then
            lbTel7.Text = "30"
            lb47.Text = "35"
            Som2.Text = "5"
            goed2.Visible = True
            raadx.Text = "5 x 7   =   35"
            goedx.Visible = True
        ElseIf lbTel7.Text = "32" Then
            lbTel7.Text = "33"
            lb85.Text = "45"
            Som2.Text = "5"
            goed2.Visible = True
            raadx.Text = "9 x 5   =   45"
            goedx.Visible = True
        ElseIf lbTel7.Text = "35" Then
            lbTel7.Text = "36"
            lb49.Text = "45"
            Som2.Text = "5"
            goed2.Visible = True
            raadx.Text = "5 x 9   =   45"
            goedx.Visible = True
        ElseIf lbTel7.Text = "56" Then
            lbTel7.Text = "57"
            lb25.Text = "15"
            Som2.Text = "5"
            goed2.Visible = True
            raadx.Text = "3 x 5   =   15"
            goedx.Visible = True
        ElseIf lbTel7.Text = "59" Then
            lbTel7.Text = "60"
            lb43.Text = "15"
            Som2.Text = "5"
            goed2.Visible = True
            raadx.Text = "5 x 3   =   15"
            goedx.Visible = True
        ElseIf lbTel7.Text = "92" Then
            ' 5 x 5 is asked under lbTel7 at both 92 and 116. Each time it rewrites lb45 with 25
            ' and moves the counter on by one.
            lbTel7.Text = "93"
            lb45.Text = "25"
            Som2.Text = "5"
            goed2.Visible = True
            raadx.Text = "5 x 5   =   25"
            goedx.Visible = True
        ElseIf lbTel7.Text = "110" Then
            lbTel7.Text = "111"
            lb65.Text = "35"
            Som2.Text = "5"
            goed2.Visible = True
            raadx.Text = "7 x 5   =   35"
            goedx.Visible = True
        ElseIf lbTel7.Text = "116" Then
            ' This is the last lbTel7 step for the 5 button. A press whose counters match none of
            ' the branches above falls to the wrong-answer branch: it shows fout1 and foutx and
            ' exits, and leaves every counter unchanged. Neither handler hides any goed or fout
            ' marker, so marker visibility set here stays in place across presses.
            lbTel7.Text = "117"
            lb45.Text = "25"
            Som2.Text = "5"
            goed2.Visible = True
            raadx.Text = "5 x 5   =   25"
            goedx.Visible = True

        Else : fout1.Visible = True : foutx.Visible = True : Exit Sub
        End If
        ' Sound plays only while the aan picture is visible, so aan's visibility is the sound
        ' switch. The test runs after the whole chain; the wrong branch leaves the Sub before it,
        ' so it follows only a right answer. The wave file is given as a fixed absolute path, so
        ' the sound depends on that folder existing on the machine.
        If aan.Visible = True Then
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed4.wav"
        End If
    End Sub

    ''' <summary>
    ''' Handles a press of the 6 button with the same structure as the 5 handler. The counters are
    ''' tested lbTel1 to lbTel7 in order, the first match wins, and an unmatched press shows the
    ''' fout markers and exits before the sound code.
    ''' </summary>
    Private Sub Klik6_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik6.Click
        ' For the 6 button, lbTel1 has only Som1 steps, at 76 and 106. Any other lbTel1 value
        ' passes the test on to lbTel2.
        If lbTel1.Text = "76" Then
            lbTel1.Text = "77"
            Som1.Text = "6"
            goed1.Visible = True
        ElseIf lbTel1.Text = "106" Then
            lbTel1.Text = "107"
            Som1.Text = "6"
            goed1.Visible = True

        ElseIf lbTel2.Text = "52" Then
            lbTel2.Text = "53"
            Som1.Text = "6"
            goed1.Visible = True
        ElseIf lbTel2.Text = "112" Then
            lbTel2.Text = "113"
            Som1.Text = "6"
            goed1.Visible = True

        ElseIf lbTel2.Text = "11" Then
            ' Worked example with lbTel2 at "11": pressing 6 sets it to "12", writes 16 into lb34,
            ' shows 6 in Som2 and writes "4 x 4 = 16" into raadx. The digit 6 is the last digit of
            ' 16.
            lbTel2.Text = "12"
            lb34.Text = "16"
            Som2.Text = "6"
            goed2.Visible = True
            raadx.Text = "4 x 4   =   16"
            goedx.Visible = True
        ElseIf lbTel2.Text = "26" Then
            lbTel2.Text = "27"
            lb84.Text = "36"
            Som2.Text = "6"
            goed2.Visible = True
            raadx.Text = "9 x 4   =   36"
            goedx.Visible = True
        ElseIf lbTel2.Text = "35" Then
            lbTel2.Text = "36"
            lb18.Text = "16"
            Som2.Text = "6"
            goed2.Visible = True
            raadx.Text = "2 x 8   =   16"
            goedx.Visible = True
        ElseIf lbTel2.Text = "50" Then
            lbTel2.Text = "51"
            lb68.Text = "56"
            Som2.Text = "6"
            goed2.Visible = True
            raadx.Text = "7 x 8   =   56"
            goedx.Visible = True

        ElseIf lbTel2.Text = "71" Then
            ' The second lbTel2 block repeats the first at 60 steps further on, 11 with 71, 26
            ' with 86, 35 with 95 and 50 with 110. Each later step uses the swapped factor order,
            ' so 9 x 4 becomes 4 x 9 and 2 x 8 becomes 8 x 2. 4 x 4 is the same either way.
            lbTel2.Text = "72"
            lb34.Text = "16"
            Som2.Text = "6"
            goed2.Visible = True
            raadx.Text = "4 x 4   =   16"
            goedx.Visible = True
        ElseIf lbTel2.Text = "86" Then
            lbTel2.Text = "87"
            lb39.Text = "36"
            Som2.Text = "6"
            goed2.Visible = True
            raadx.Text = "4 x 9   =   36"
            goedx.Visible = True
        ElseIf lbTel2.Text = "95" Then
            lbTel2.Text = "96"
            lb72.Text = "16"
            Som2.Text = "6"
            goed2.Visible = True
            raadx.Text = "8 x 2   =   16"
            goedx.Visible = True
        ElseIf lbTel2.Text = "110" Then
            lbTel2.Text = "111"
            lb77.Text = "56"
            Som2.Text = "6"
            goed2.Visible = True
            raadx.Text = "8 x 7   =   56"
            goedx.Visible = True

        ElseIf lbTel3.Text = "58" Then
            lbTel3.Text = "59"
            Som1.Text = "6"
            goed1.Visible = True
        ElseIf lbTel3.Text = "118" Then
            lbTel3.Text = "119"
            Som1.Text = "6"
            goed1.Visible = True

        ElseIf lbTel3.Text = "4" Then
            ' Jumps of two again mark one-digit products. Here 2 x 3 = 6 moves lbTel3 from 4 to 6,
            ' and 1 x 6, 3 x 2 and 6 x 1 below do the same.
            lbTel3.Text = "6"
            lb13.Text = "6"
            Som2.Text = "6"
            goed2.Visible = True
            raadx.Text = "2 x 3   =   6"
            goedx.Visible = True
        ElseIf lbTel3.Text = "31" Then
            lbTel3.Text = "33"
            lb6.Text = "6"
            Som2.Text = "6"
            goed2.Visible = True
            raadx.Text = "1 x 6   =   6"
            goedx.Visible = True
        ElseIf lbTel3.Text = "47" Then
            lbTel3.Text = "48"
            ' 6 x 6 is asked under lbTel3 at 47 and again 60 steps later at 107. Both steps write
            ' 36 into lb56.
            lb56.Text = "36"
            Som2.Text = "6"
            goed2.Visible = True
            raadx.Text = "6 x 6   =   36"
            goedx.Visible = True

        ElseIf lbTel3.Text = "64" Then
            lbTel3.Text = "66"
            lb22.Text = "6"
            Som2.Text = "6"
            goed2.Visible = True
            raadx.Text = "3 x 2   =   6"
            goedx.Visible = True
        ElseIf lbTel3.Text = "91" Then
            lbTel3.Text = "93"
            lb51.Text = "6"
            Som2.Text = "6"
            goed2.Visible = True
            raadx.Text = "6 x 1   =   6"
            goedx.Visible = True
        ElseIf lbTel3.Text = "107" Then
            lbTel3.Text = "108"
            lb56.Text = "36"
            Som2.Text = "6"
            goed2.Visible = True
            raadx.Text = "6 x 6   =   36"
            goedx.Visible = True

        ElseIf lbTel4.Text = "25" Then
            ' lbTel4 Som1 steps at 25, 49, 85 and 109 sit three steps after the matching Som1
            ' steps of the 5 button, 22, 46, 82 and 106, on the same counter.
            lbTel4.Text = "26"
            Som1.Text = "6"
            goed1.Visible = True
        ElseIf lbTel4.Text = "49" Then
            lbTel4.Text = "50"
            Som1.Text = "6"
            goed1.Visible = True
        ElseIf lbTel4.Text = "85" Then
            lbTel4.Text = "86"
            Som1.Text = "6"
            goed1.Visible = True
        ElseIf lbTel4.Text = "109" Then
            lbTel4.Text = "110"
            Som1.Text = "6"
            goed1.Visible = True

        ElseIf lbTel4.Text = "23" Then
            lbTel4.Text = "24"
            lb77.Text = "56"
            Som2.Text = "6"
            goed2.Visible = True
            raadx.Text = "8 x 7   =   56"
            goedx.Visible = True
        ElseIf lbTel4.Text = "41" Then
            lbTel4.Text = "42"
            lb39.Text = "36"
            Som2.Text = "6"
            goed2.Visible = True
            raadx.Text = "4 x 9   =   36"
            goedx.Visible = True
        ElseIf lbTel4.Text = "83" Then
            lbTel4.Text = "84"
            lb68.Text = "56"
            Som2.Text = "6"
            goed2.Visible = True
            raadx.Text = "7 x 8   =   56"
            goedx.Visible = True
        ElseIf lbTel4.Text = "101" Then
            lbTel4.Text = "102"
            lb84.Text = "36"
            Som2.Text = "6"
            goed2.Visible = True
            raadx.Text = "9 x 4   =   36"
            goedx.Visible = True

        ElseIf lbTel5.Text = "97" Then
            lbTel5.Text = "98"
            Som1.Text = "6"
            goed1.Visible = True

        ElseIf lbTel5.Text = "1" Then
            ' On lbTel5 the one-digit steps come first, 3 x 2 from 1 to 3 and then 2 x 3 from 4 to
            ' 6. lbTel6 below asks the same two products in the opposite order.
            lbTel5.Text = "3"
            lb22.Text = "6"
            Som2.Text = "6"
            goed2.Visible = True
            raadx.Text = "3 x 2   =   6"
            goedx.Visible = True
        ElseIf lbTel5.Text = "4" Then
            lbTel5.Text = "6"
            lb13.Text = "6"
            Som2.Text = "6"
            goed2.Visible = True
            raadx.Text = "2 x 3   =   6"
            goedx.Visible = True
        ElseIf lbTel5.Text = "32" Then
            lbTel5.Text = "33"
            lb84.Text = "36"
            Som2.Text = "6"
            goed2.Visible = True
            raadx.Text = "9 x 4   =   36"
            goedx.Visible = True
        ElseIf lbTel5.Text = "35" Then
            lbTel5.Text = "36"
            lb39.Text = "36"
            Som2.Text = "6"
            goed2.Visible = True
            raadx.Text = "4 x 9   =   36"
            goedx.Visible = True
        ElseIf lbTel5.Text = "38" Then
            lbTel5.Text = "39"
            lb18.Text = "16"
            Som2.Text = "6"
            goed2.Visible = True
            raadx.Text = "2 x 8   =   16"
            goedx.Visible = True
        ElseIf lbTel5.Text = "41" Then
            lbTel5.Text = "42"
            lb72.Text = "16"
            Som2.Text = "6"
            goed2.Visible = True
            raadx.Text = "8 x 2   =   16"
            goedx.Visible = True
        ElseIf lbTel5.Text = "50" Then
            lbTel5.Text = "51"
            lb68.Text = "56"
            Som2.Text = "6"
            goed2.Visible = True
            raadx.Text = "7 x 8   =   56"
            goedx.Visible = True
        ElseIf lbTel5.Text = "53" Then
            lbTel5.Text = "54"
            lb77.Text = "56"
            Som2.Text = "6"
            goed2.Visible = True
            raadx.Text = "8 x 7   =   56"
            goedx.Visible = True
        ElseIf lbTel5.Text = "95" Then
            lbTel5.Text = "96"
            lb34.Text = "16"
            Som2.Text = "6"
            goed2.Visible = True
            raadx.Text = "4 x 4   =   16"
            goedx.Visible = True
        ElseIf lbTel5.Text = "119" Then
            ' After this step lbTel5 reads "120". No branch in either handler tests that value, so
            ' a later press with lbTel5 at 120 is judged only by the other counters.
            lbTel5.Text = "120"
            lb77.Text = "56"
            Som2.Text = "6"
            goed2.Visible = True
            raadx.Text = "8 x 7   =   56"
            goedx.Visible = True

        ElseIf lbTel6.Text = "49" Then
            lbTel6.Text = "50"
            Som1.Text = "6"
            goed1.Visible = True
        ElseIf lbTel6.Text = "52" Then
            lbTel6.Text = "53"
            Som1.Text = "6"
            goed1.Visible = True

        ElseIf lbTel6.Text = "1" Then
            ' lbTel6 starts with 2 x 3 and then 3 x 2, the reverse of the order on lbTel5. Either
            ' one writes 6 into its own label, lb13 or lb22.
            lbTel6.Text = "3"
            lb13.Text = "6"
            Som2.Text = "6"
            goed2.Visible = True
            raadx.Text = "2 x 3   =   6"
            goedx.Visible = True
        ElseIf lbTel6.Text = "4" Then
            lbTel6.Text = "6"
            lb22.Text = "6"
            Som2.Text = "6"
            goed2.Visible = True
            raadx.Text = "3 x 2   =   6"
            goedx.Visible = True
        ElseIf lbTel6.Text = "44" Then
            lbTel6.Text = "45"
            lb39.Text = "36"
            Som2.Text = "6"
            goed2.Visible = True
            raadx.Text = "4 x 9   =   36"
            goedx.Visible = True
        ElseIf lbTel6.Text = "47" Then
            lbTel6.Text = "48"
            lb84.Text = "36"
            Som2.Text = "6"
            goed2.Visible = True
            raadx.Text = "9 x 4   =   36"
            goedx.Visible = True
        ElseIf lbTel6.Text = "95" Then
            lbTel6.Text = "96"
            lb56.Text = "36"
            Som2.Text = "6"
            goed2.Visible = True
            raadx.Text = "6 x 6   =   36"
            goedx.Visible = True

        ElseIf lbTel7.Text = "7" Then
            ' lbTel7 takes 6 as a Som1 step at five points: 7, 10, 73, 76 and 100. Each advances
            ' by one and leaves the raadx equation unchanged.
            lbTel7.Text = "8"
            Som1.Text = "6"
            goed1.Visible = True
        ElseIf lbTel7.Text = "10" Then
            lbTel7.Text = "11"
            Som1.Text = "6"
            goed1.Visible = True
        ElseIf lbTel7.Text = "73" Then
            lbTel7.Text = "74"
            Som1.Text = "6"
            goed1.Visible = True
        ElseIf lbTel7.Text = "76" Then
            lbTel7.Text = "77"
            Som1.Text = "6"
            goed1.Visible = True
        ElseIf lbTel7.Text = "100" Then
            lbTel7.Text = "101"
            Som1.Text = "6"
            goed1.Visible = True

        ElseIf lbTel7.Text = "50" Then
            ' 8 x 7 and 7 x 8 alternate on lbTel7 at 50 and 53. Each writes 56 into its own label,
            ' lb77 or lb68.
            lbTel7.Text = "51"
            lb77.Text = "56"
            Som2.Text = "6"
            goed2.Visible = True
            raadx.Text = "8 x 7   =   56"
            goedx.Visible = True
        ElseIf lbTel7.Text = "53" Then
            lbTel7.Text = "54"
            lb68.Text = "56"
            Som2.Text = "6"
            goed2.Visible = True
            raadx.Text = "7 x 8   =   56"
            goedx.Visible = True
        ElseIf lbTel7.Text = "107" Then
            ' This is the final matched case for the 6 button. 8 x 7 appears again here, so lb77
            ' can be written by the lbTel2, lbTel4, lbTel5 and lbTel7 branches, always with 56.
            ' Anything unmatched goes to the wrong-answer branch.
            lbTel7.Text = "108"
            lb77.Text = "56"
            Som2.Text = "6"
            goed2.Visible = True
            raadx.Text = "8 x 7   =   56"
            goedx.Visible = True

        Else : fout1.Visible = True : foutx.Visible = True : Exit Sub
        End If
        ' The same sound rule applies as for the 5 button: the file is set only when aan is
        ' visible, after a right answer only.
        If aan.Visible = True Then
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed4.wav"
        End If
    End Sub

End Class
