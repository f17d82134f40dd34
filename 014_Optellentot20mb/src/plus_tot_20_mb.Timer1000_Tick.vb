' Runs the one-shot Timer1000 step of an addition-to-20 exercise form, keeping all progress in the
' text and visibility of its controls. Each pass does the following in order: load the next sum
' for one series, clear the answer frames, put a "?" in the next step, and swap the follow-up sum
' for another series. It then checks whether a unit has reached its end count. At that point it
' grades the unit from the fields Totaal and op, sets a tempo for unit 6 from lbTijd1, and passes
' the outcome to resultaat_invoegen. Last, it shows a picture and message. Later blocks read
' values that earlier blocks set or hide, so the block order matters.
Partial Public Class plus_tot_20_mb
    Inherits System.Windows.Forms.Form

    Private Sub Timer1000_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1000.Tick
        ' Switching the timer off first means each start of Timer1000 gives one pass through this
        ' handler. The timer must be enabled again before the next pass.
        Timer1000.Enabled = False

        'som en resultaat voor stappen ophalen
        If (lbTel5.Text = "5" And goed3c.Visible = True) Then
            lbTel5.Text = "6"
            lbSom1.Text = "9 + 4 ="
            ' lbStap1 shows one term of the sum as the first step. It is not always the first
            ' term: "5 + 8 =" gives "8   +", and "2 + 9 =" gives "9   +".
            lbStap1.Text = "9   +"
        ElseIf (lbTel5.Text = "10" And goed3c.Visible = True) Then
            lbTel5.Text = "11"
            lbSom1.Text = "9 + 7 ="
            lbStap1.Text = "9   +"
        ElseIf (lbTel5.Text = "15" And goed3c.Visible = True) Then
            lbTel5.Text = "16"
            lbSom1.Text = "7 + 6 ="
            lbStap1.Text = "7   +"
        ElseIf (lbTel5.Text = "20" And goed3c.Visible = True) Then
            lbTel5.Text = "21"
            lbSom1.Text = "5 + 8 ="
            lbStap1.Text = "8   +"
        ElseIf (lbTel5.Text = "25" And goed3c.Visible = True) Then
            lbTel5.Text = "26"
            lbSom1.Text = "9 + 5 ="
            lbStap1.Text = "9   +"
        ElseIf (lbTel5.Text = "30" And goed3c.Visible = True) Then
            lbTel5.Text = "31"
            lbSom1.Text = "9 + 2 ="
            lbStap1.Text = "9   +"
        ElseIf (lbTel5.Text = "35" And goed3c.Visible = True) Then
            lbTel5.Text = "36"
            lbSom1.Text = "8 + 7 ="
            lbStap1.Text = "8   +"
        ElseIf (lbTel5.Text = "40" And goed3c.Visible = True) Then
            lbTel5.Text = "41"
            lbSom1.Text = "8 + 3 ="
            lbStap1.Text = "8   +"
        ElseIf (lbTel5.Text = "45" And goed3c.Visible = True) Then
            lbTel5.Text = "46"
            lbSom1.Text = "7 + 4 ="
            lbStap1.Text = "7   +"
        ElseIf (lbTel5.Text = "50" And goed3c.Visible = True) Then
            lbTel5.Text = "51"
            lbSom1.Text = "9 + 9 ="
            lbStap1.Text = "9   +"
        ElseIf (lbTel5.Text = "55" And goed3c.Visible = True) Then
            lbTel5.Text = "56"
            lbSom1.Text = "6 + 6 ="
            lbStap1.Text = "6   +"
        ElseIf (lbTel5.Text = "60" And goed3c.Visible = True) Then
            lbTel5.Text = "61"
            lbSom1.Text = "8 + 4 ="
            lbStap1.Text = "8   +"
        ElseIf (lbTel5.Text = "65" And goed3c.Visible = True) Then
            lbTel5.Text = "66"
            lbSom1.Text = "2 + 9 ="
            lbStap1.Text = "9   +"
        ElseIf (lbTel5.Text = "70" And goed3c.Visible = True) Then
            lbTel5.Text = "71"
            lbSom1.Text = "4 + 8 ="
            lbStap1.Text = "8   +"
        ElseIf (lbTel5.Text = "75" And goed3c.Visible = True) Then
            lbTel5.Text = "76"
            lbSom1.Text = "9 + 6 ="
            lbStap1.Text = "9   +"
        ElseIf (lbTel5.Text = "80" And goed3c.Visible = True) Then
            lbTel5.Text = "81"
            lbSom1.Text = "8 + 8 ="
            lbStap1.Text = "8   +"
        ElseIf (lbTel5.Text = "85" And goed3c.Visible = True) Then
            lbTel5.Text = "86"
            lbSom1.Text = "4 + 9 ="
            lbStap1.Text = "9   +"
        ElseIf (lbTel5.Text = "90" And goed3c.Visible = True) Then
            lbTel5.Text = "91"
            lbSom1.Text = "3 + 8 ="
            lbStap1.Text = "8   +"
        ElseIf (lbTel5.Text = "95" And goed3c.Visible = True) Then
            lbTel5.Text = "96"
            lbSom1.Text = "9 + 8 ="
            lbStap1.Text = "9   +"
        ElseIf (lbTel5.Text = "100" And goed3c.Visible = True) Then
            lbTel5.Text = "101"
            lbSom1.Text = "9 + 3 ="
            lbStap1.Text = "9   +"
        ElseIf (lbTel5.Text = "105" And goed3c.Visible = True) Then
            lbTel5.Text = "106"
            lbSom1.Text = "8 + 6 ="
            lbStap1.Text = "8   +"
        ElseIf (lbTel5.Text = "110" And goed3c.Visible = True) Then
            lbTel5.Text = "111"
            lbSom1.Text = "7 + 8 ="
            lbStap1.Text = "7   +"
        ElseIf (lbTel5.Text = "115" And goed3c.Visible = True) Then
            lbTel5.Text = "116"
            lbSom1.Text = "6 + 7 ="
            lbStap1.Text = "6   +"
        ElseIf (lbTel5.Text = "120" And goed3c.Visible = True) Then
            lbTel5.Text = "121"
            lbSom1.Text = "5 + 6 ="
            lbStap1.Text = "5   +"
        ElseIf (lbTel5.Text = "125" And goed3c.Visible = True) Then
            lbTel5.Text = "126"
            lbSom1.Text = "3 + 9 ="
            lbStap1.Text = "9   +"
        ElseIf (lbTel5.Text = "130" And goed3c.Visible = True) Then
            lbTel5.Text = "131"
            lbSom1.Text = "4 + 7 ="
            lbStap1.Text = "7   +"
        ElseIf (lbTel5.Text = "135" And goed3c.Visible = True) Then
            lbTel5.Text = "136"
            lbSom1.Text = "6 + 5 ="
            lbStap1.Text = "6   +"
        ElseIf (lbTel5.Text = "140" And goed3c.Visible = True) Then
            lbTel5.Text = "141"
            lbSom1.Text = "8 + 9 ="
            lbStap1.Text = "8   +"
        ElseIf (lbTel5.Text = "145" And goed3c.Visible = True) Then
            lbTel5.Text = "146"
            lbSom1.Text = "7 + 5 ="
            lbStap1.Text = "7   +"
        ElseIf (lbTel5.Text = "150" And goed3c.Visible = True) Then
            lbTel5.Text = "151"
            lbSom1.Text = "7 + 7 ="
            lbStap1.Text = "7   +"
        ElseIf (lbTel5.Text = "155" And goed3c.Visible = True) Then
            lbTel5.Text = "156"
            lbSom1.Text = "6 + 9 ="
            lbStap1.Text = "9   +"
        ElseIf (lbTel5.Text = "160" And goed3c.Visible = True) Then
            lbTel5.Text = "161"
            lbSom1.Text = "5 + 7 ="
            lbStap1.Text = "5   +"
        ElseIf (lbTel5.Text = "165" And goed3c.Visible = True) Then
            lbTel5.Text = "166"
            lbSom1.Text = "8 + 5 ="
            lbStap1.Text = "8   +"
        ElseIf (lbTel5.Text = "170" And goed3c.Visible = True) Then
            lbTel5.Text = "171"
            lbSom1.Text = "7 + 9 ="
            lbStap1.Text = "7   +"

        ElseIf (lbTel5.Text = "175" And goed3c.Visible = True) Then
            lbTel5.Text = "176"
            lbSom1.Text = "5 + 9 ="
            lbStap1.Text = "9   +"
        ElseIf (lbTel5.Text = "180" And goed3c.Visible = True) Then
            ' The sum loaded here repeats the one loaded at "100", and the sum at "185" repeats
            ' the one at "60". Any edit to the sequence must also be made in the lbTel6 chain
            ' below, which lists the same sums in the same order.
            lbTel5.Text = "181"
            lbSom1.Text = "9 + 3 ="
            lbStap1.Text = "9   +"
        ElseIf (lbTel5.Text = "185" And goed3c.Visible = True) Then
            lbTel5.Text = "186"
            lbSom1.Text = "8 + 4 ="
            lbStap1.Text = "8   +"
        ElseIf (lbTel5.Text = "190" And goed3c.Visible = True) Then
            lbTel5.Text = "191"
            lbSom1.Text = "6 + 7 ="
            lbStap1.Text = "6   +"
        ElseIf (lbTel5.Text = "195" And goed3c.Visible = True) Then
            lbTel5.Text = "196"
            lbSom1.Text = "5 + 8 ="
            lbStap1.Text = "8   +"
        End If

        'verwijder alle kadertjes permanent bij gewoon goed antw met klik op goedpanel
        If (goed3c.Visible = True) Then
            goed3c.Visible = False
            KlikX.Visible = False
            raad3a.Visible = False
            info1.Visible = True
            lbSom2.Text = ""
            lbSom3.Text = ""
            lbSom6.Text = "?"
            lbStap2.Text = "?"
            lbStap3.Text = ""
            lbStap4.Text = ""
        End If

        'volgende stap plaatsen bij foute antw + tellen voorzet foute pogingen
        If (lbTel5.Text = "2" Or lbTel5.Text = "7" Or lbTel5.Text = "12" Or lbTel5.Text = "17" Or lbTel5.Text = "22" Or lbTel5.Text = "27" Or lbTel5.Text = "32" Or lbTel5.Text = "37" Or lbTel5.Text = "42" Or lbTel5.Text = "47" Or lbTel5.Text = "52" Or lbTel5.Text = "57" Or lbTel5.Text = "62" Or lbTel5.Text = "67" Or lbTel5.Text = "72" Or lbTel5.Text = "77" Or lbTel5.Text = "82" Or lbTel5.Text = "87" Or lbTel5.Text = "92" Or lbTel5.Text = "97" Or lbTel5.Text = "102" Or lbTel5.Text = "107" Or lbTel5.Text = "112" Or lbTel5.Text = "117" Or lbTel5.Text = "122" Or lbTel5.Text = "127" Or lbTel5.Text = "132" Or lbTel5.Text = "137" Or lbTel5.Text = "142" Or lbTel5.Text = "147" Or lbTel5.Text = "152" Or lbTel5.Text = "157" Or lbTel5.Text = "162" Or lbTel5.Text = "167" Or lbTel5.Text = "172" Or lbTel5.Text = "177" Or lbTel5.Text = "182" Or lbTel5.Text = "187" Or lbTel5.Text = "192" Or lbTel5.Text = "197") Then
            lbStap3.Text = "10 +"
            lbStap4.Text = "?"
        ElseIf (lbTel5.Text = "3" Or lbTel5.Text = "8" Or lbTel5.Text = "13" Or lbTel5.Text = "18" Or lbTel5.Text = "23" Or lbTel5.Text = "28" Or lbTel5.Text = "33" Or lbTel5.Text = "38" Or lbTel5.Text = "43" Or lbTel5.Text = "48" Or lbTel5.Text = "53" Or lbTel5.Text = "58" Or lbTel5.Text = "63" Or lbTel5.Text = "68" Or lbTel5.Text = "73" Or lbTel5.Text = "78" Or lbTel5.Text = "83" Or lbTel5.Text = "88" Or lbTel5.Text = "93" Or lbTel5.Text = "98" Or lbTel5.Text = "103" Or lbTel5.Text = "108" Or lbTel5.Text = "113" Or lbTel5.Text = "118" Or lbTel5.Text = "123" Or lbTel5.Text = "128" Or lbTel5.Text = "133" Or lbTel5.Text = "138" Or lbTel5.Text = "143" Or lbTel5.Text = "148" Or lbTel5.Text = "153" Or lbTel5.Text = "158" Or lbTel5.Text = "163" Or lbTel5.Text = "168" Or lbTel5.Text = "173" Or lbTel5.Text = "178" Or lbTel5.Text = "183" Or lbTel5.Text = "188" Or lbTel5.Text = "193" Or lbTel5.Text = "198") Then
            lbSom2.Text = "?"
        ElseIf (lbTel5.Text = "4" Or lbTel5.Text = "9" Or lbTel5.Text = "14" Or lbTel5.Text = "19" Or lbTel5.Text = "24" Or lbTel5.Text = "29" Or lbTel5.Text = "34" Or lbTel5.Text = "39" Or lbTel5.Text = "44" Or lbTel5.Text = "49" Or lbTel5.Text = "54" Or lbTel5.Text = "59" Or lbTel5.Text = "64" Or lbTel5.Text = "69" Or lbTel5.Text = "74" Or lbTel5.Text = "79" Or lbTel5.Text = "84" Or lbTel5.Text = "89" Or lbTel5.Text = "94" Or lbTel5.Text = "99" Or lbTel5.Text = "104" Or lbTel5.Text = "109" Or lbTel5.Text = "114" Or lbTel5.Text = "119" Or lbTel5.Text = "124" Or lbTel5.Text = "129" Or lbTel5.Text = "134" Or lbTel5.Text = "139" Or lbTel5.Text = "144" Or lbTel5.Text = "149" Or lbTel5.Text = "154" Or lbTel5.Text = "159" Or lbTel5.Text = "164" Or lbTel5.Text = "169" Or lbTel5.Text = "174" Or lbTel5.Text = "179" Or lbTel5.Text = "184" Or lbTel5.Text = "189" Or lbTel5.Text = "194" Or lbTel5.Text = "199") Then
            lbSom3.Text = "?"
        End If

        'vervolgstappen laten vallen bij goede antw
        If (lbTel6.Text = "2" And goed1c.Visible = True) Then
            lbSom5.Text = "9 + 4"
            ' lbSom4 and lbSom5 take turns. The label that receives the new sum is shown and the
            ' other is hidden, so the sum being displayed switches label on every step.
            lbSom4.Visible = False
            lbSom5.Visible = True
        ElseIf (lbTel6.Text = "3" And goed2c.Visible = True) Then
            lbSom4.Text = "9 + 7"
            lbSom5.Visible = False
            lbSom4.Visible = True
        ElseIf (lbTel6.Text = "4" And goed1c.Visible = True) Then
            lbSom5.Text = "7 + 6"
            lbSom4.Visible = False
            lbSom5.Visible = True
        ElseIf (lbTel6.Text = "5" And goed2c.Visible = True) Then
            lbSom4.Text = "5 + 8"
            lbSom5.Visible = False
            lbSom4.Visible = True
        ElseIf (lbTel6.Text = "6" And goed1c.Visible = True) Then
            lbSom5.Text = "9 + 5"
            lbSom4.Visible = False
            lbSom5.Visible = True
        ElseIf (lbTel6.Text = "7" And goed2c.Visible = True) Then
            lbSom4.Text = "9 + 2"
            lbSom5.Visible = False
            lbSom4.Visible = True
        ElseIf (lbTel6.Text = "8" And goed1c.Visible = True) Then
            lbSom5.Text = "8 + 7"
            lbSom4.Visible = False
            lbSom5.Visible = True
        ElseIf (lbTel6.Text = "9" And goed2c.Visible = True) Then
            lbSom4.Text = "8 + 3"
            lbSom5.Visible = False
            lbSom4.Visible = True
        ElseIf (lbTel6.Text = "10" And goed1c.Visible = True) Then
            lbSom5.Text = "7 + 4"
            lbSom4.Visible = False
            lbSom5.Visible = True
        ElseIf (lbTel6.Text = "11" And goed2c.Visible = True) Then
            lbSom4.Text = "9 + 9"
            lbSom5.Visible = False
            lbSom4.Visible = True
        ElseIf (lbTel6.Text = "12" And goed1c.Visible = True) Then
            lbSom5.Text = "6 + 6"
            lbSom4.Visible = False
            lbSom5.Visible = True

        ElseIf (lbTel6.Text = "13" And goed2c.Visible = True) Then
            lbSom4.Text = "8 + 4"
            lbSom5.Visible = False
            lbSom4.Visible = True
        ElseIf (lbTel6.Text = "14" And goed1c.Visible = True) Then
            lbSom5.Text = "2 + 9"
            lbSom4.Visible = False
            lbSom5.Visible = True
        ElseIf (lbTel6.Text = "15" And goed2c.Visible = True) Then
            lbSom4.Text = "4 + 8"
            lbSom5.Visible = False
            lbSom4.Visible = True
        ElseIf (lbTel6.Text = "16" And goed1c.Visible = True) Then
            lbSom5.Text = "9 + 6"
            lbSom4.Visible = False
            lbSom5.Visible = True
        ElseIf (lbTel6.Text = "17" And goed2c.Visible = True) Then
            lbSom4.Text = "8 + 8"
            lbSom5.Visible = False
            lbSom4.Visible = True
        ElseIf (lbTel6.Text = "18" And goed1c.Visible = True) Then
            lbSom5.Text = "4 + 9"
            lbSom4.Visible = False
            lbSom5.Visible = True
        ElseIf (lbTel6.Text = "19" And goed2c.Visible = True) Then
            lbSom4.Text = "3 + 8"
            lbSom5.Visible = False
            lbSom4.Visible = True
        ElseIf (lbTel6.Text = "20" And goed1c.Visible = True) Then
            lbSom5.Text = "9 + 8"
            lbSom4.Visible = False
            lbSom5.Visible = True
        ElseIf (lbTel6.Text = "21" And goed2c.Visible = True) Then
            lbSom4.Text = "9 + 3"
            lbSom5.Visible = False
            lbSom4.Visible = True
        ElseIf (lbTel6.Text = "22" And goed1c.Visible = True) Then
            lbSom5.Text = "8 + 6"
            lbSom4.Visible = False
            lbSom5.Visible = True
        ElseIf (lbTel6.Text = "23" And goed2c.Visible = True) Then
            lbSom4.Text = "7 + 8"
            lbSom5.Visible = False
            lbSom4.Visible = True
        ElseIf (lbTel6.Text = "24" And goed1c.Visible = True) Then
            lbSom5.Text = "6 + 7"
            lbSom4.Visible = False
            lbSom5.Visible = True
        ElseIf (lbTel6.Text = "25" And goed2c.Visible = True) Then
            lbSom4.Text = "5 + 6"
            lbSom5.Visible = False
            lbSom4.Visible = True
        ElseIf (lbTel6.Text = "26" And goed1c.Visible = True) Then
            lbSom5.Text = "3 + 9"
            lbSom4.Visible = False
            lbSom5.Visible = True
        ElseIf (lbTel6.Text = "27" And goed2c.Visible = True) Then
            lbSom4.Text = "4 + 7"
            lbSom5.Visible = False
            lbSom4.Visible = True
        ElseIf (lbTel6.Text = "28" And goed1c.Visible = True) Then
            lbSom5.Text = "6 + 5"
            lbSom4.Visible = False
            lbSom5.Visible = True
        ElseIf (lbTel6.Text = "29" And goed2c.Visible = True) Then
            lbSom4.Text = "8 + 9"
            lbSom5.Visible = False
            lbSom4.Visible = True
        ElseIf (lbTel6.Text = "30" And goed1c.Visible = True) Then
            lbSom5.Text = "7 + 5"
            lbSom4.Visible = False
            lbSom5.Visible = True
        ElseIf (lbTel6.Text = "31" And goed2c.Visible = True) Then
            lbSom4.Text = "7 + 7"
            lbSom5.Visible = False
            lbSom4.Visible = True
        ElseIf (lbTel6.Text = "32" And goed1c.Visible = True) Then
            lbSom5.Text = "6 + 9"
            lbSom4.Visible = False
            lbSom5.Visible = True
        ElseIf (lbTel6.Text = "33" And goed2c.Visible = True) Then
            lbSom4.Text = "5 + 7"
            lbSom5.Visible = False
            lbSom4.Visible = True
        ElseIf (lbTel6.Text = "34" And goed1c.Visible = True) Then
            lbSom5.Text = "8 + 5"
            lbSom4.Visible = False
            lbSom5.Visible = True
        ElseIf (lbTel6.Text = "35" And goed2c.Visible = True) Then
            lbSom4.Text = "7 + 9"
            lbSom5.Visible = False
            lbSom4.Visible = True
        ElseIf (lbTel6.Text = "36" And goed1c.Visible = True) Then
            lbSom5.Text = "5 + 9"
            lbSom4.Visible = False
            lbSom5.Visible = True
        ElseIf (lbTel6.Text = "37" And goed2c.Visible = True) Then
            lbSom4.Text = "9 + 3"
            lbSom5.Visible = False
            lbSom4.Visible = True
        ElseIf (lbTel6.Text = "38" And goed1c.Visible = True) Then
            lbSom5.Text = "8 + 4"
            lbSom4.Visible = False
            lbSom5.Visible = True
        ElseIf (lbTel6.Text = "39" And goed2c.Visible = True) Then
            lbSom4.Text = "6 + 7"
            lbSom5.Visible = False
            lbSom4.Visible = True
        ElseIf (lbTel6.Text = "40" And goed1c.Visible = True) Then
            lbSom5.Text = "5 + 8"
            lbSom4.Visible = False
            lbSom5.Visible = True
        End If

        'verwijder alle kadertjes permanent bij gewoon goed antw
        If (goed1c.Visible = True) Then
            goed1c.Visible = False
            raad1a.Visible = False
            KlikX.Visible = False
            raad0.Text = ""
            info1.Visible = True
            lbSom6.Text = "?"
        ElseIf (goed2c.Visible = True) Then
            goed2c.Visible = False
            raad2a.Visible = False
            KlikX.Visible = False
            raad0.Text = ""
            info1.Visible = True
            lbSom6.Text = "?"
        End If

        'einde van de leereenheid bij juiste stand lbteller
        If (lbTel1.Text = "100" Or lbTel2.Text = "101" Or lbTel3.Text = "100" Or lbTel4.Text = "100" Or lbTel5.Text = "200") Then
            btOef.Visible = False
            goed3a.Visible = False
            goed3b.Visible = False
            goed3c.Visible = False
            Panel03.Visible = False
            evaluatiepanel.Visible = True
            evaluatiepanel1a.Visible = False
        ElseIf (lbTel6.Text = "41") Then
            btOef.Visible = False
            goed2c.Visible = False
            Panel03.Visible = False
            evaluatiepanel.Visible = True
            evaluatiepanel1a.Visible = True
        End If


        'bepaling van + of - bij goed geklasseerd einde
        If ((lbTel1.Text = "100") And (Totaal = "40") And (op >= "44") Or (lbTel2.Text = "101") And (Totaal = "40") And (op >= "44") Or (lbTel3.Text = "100") And (Totaal = "40") And (op >= "44") Or (lbTel4.Text = "100") And (Totaal = "60") And (op >= "64") Or (lbTel5.Text = "200") And (Totaal = "40") And (op >= "44") Or (lbTel6.Text = "41") And (Totaal = "40") And (op >= "44")) Then
            voldoende.Text = "-"
            tempo.Text = "0"
            tijd.Text = "0"
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\logoff.wav"
        ElseIf ((lbTel1.Text = "100") Or (lbTel2.Text = "101") Or (lbTel3.Text = "100") Or (lbTel4.Text = "100") Or (lbTel5.Text = "200") Or (lbTel6.Text = "41")) Then
            voldoende.Text = "+"
            tempo.Text = "0"
            tijd.Text = "0"
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\Clap.wav"
        End If

        'tempobepaling bij goed geklasseerd einde
        If ((lbTel6.Text) = "41") And (Val(lbTijd1.Text) > 300) Then
            tempo.Text = "-"
            ' lbTijd1 is overwritten with Chrono after the comparison. The unit 6 result call
            ' below therefore passes Chrono rather than the seconds value that was tested.
            lbTijd1.Text = Chrono
        ElseIf ((lbTel6.Text) = "41") And (Val(lbTijd1.Text) < 300) Then
            tempo.Text = "+"
            lbTijd1.Text = Chrono
        End If

        'bepaling van het leerkringnummer bij klasseren einde
        If (lbTel1.Text = "100") Then
            resultaat_invoegen("1-OPTELLEN TOT 20 MB -- zonder verwisseling van de termen en met getalbeelden", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)

        ElseIf lbTel2.Text = "101" Then
            resultaat_invoegen("2-OPTELLEN TOT 20 MB -- met verwisseling van de termen en met getalbeelden", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)

        ElseIf lbTel3.Text = "100" Then
            resultaat_invoegen("3-OPTELLEN TOT 20 MB -- met schema en met getalbeelden bij klik om hulp", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)

        ElseIf lbTel4.Text = "100" Then
            resultaat_invoegen("4-OPTELLEN TOT 20 MB -- met verwisseling van de termen en zonder getalbeelden", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)

        ElseIf lbTel5.Text = "200" Then
            resultaat_invoegen("5-OPTELLEN TOT 20 MB -- met reeks van 40 oefeningen met tussenstappen en zonder getalbeelden", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)

        ElseIf lbTel6.Text = "41" Then
            ' Only unit 6 passes lbTijd1.Text as the time argument. The other units pass tijd,
            ' which the grading block has just set to "0".
            resultaat_invoegen("6-OPTELLEN TOT 20 MB -- zonder tussenstappen en met tijdopname", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, lbTijd1.Text, tempo.Text)

        End If

        'tweede en laatste evaluatie bij de stand lbteller
        If (lbTel1.Text = "100" And Totaal = "40" And op = "40") Then
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 2."


        ElseIf (lbTel1.Text = "100" And Totaal = "40" And op = "41") Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 2."

        ElseIf (lbTel1.Text = "100" And Totaal = "40" And op = "42") Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 2."

        ElseIf (lbTel1.Text = "100" And Totaal = "40" And op = "43") Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 2."
        ElseIf (lbTel1.Text = "100" And Totaal = "40" And op >= "44") Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            ' With too many mistakes, lbEv3 sends the pupil back to the same menu number.
            ' Otherwise it names the next unit, so unit 1 points to number 2.
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 1."
        ElseIf (lbTel2.Text = "101" And Totaal = "40" And op = "40") Then
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf (lbTel2.Text = "101" And Totaal = "40" And op = "41") Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf (lbTel2.Text = "101" And Totaal = "40" And op = "42") Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf (lbTel2.Text = "101" And Totaal = "40" And op = "43") Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf (lbTel2.Text = "101" And Totaal = "40" And op >= "44") Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 2."
        ElseIf (lbTel3.Text = "100" And Totaal = "40" And op = "40") Then
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf (lbTel3.Text = "100" And Totaal = "40" And op = "41") Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf (lbTel3.Text = "100" And Totaal = "40" And op = "42") Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf (lbTel3.Text = "100" And Totaal = "40" And op = "43") Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf (lbTel3.Text = "100" And Totaal = "40" And op >= "44") Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 3."
        ElseIf (lbTel4.Text = "100" And Totaal = "60" And op = "60") Then
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 5."
        ElseIf (lbTel4.Text = "100" And Totaal = "60" And op = "61") Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 5."

        ElseIf (lbTel4.Text = "100" And Totaal = "60" And op = "62") Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 5."

        ElseIf (lbTel4.Text = "100" And Totaal = "60" And op = "63") Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 5."
        ElseIf (lbTel4.Text = "100" And Totaal = "60" And op >= "64") Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 4."
        ElseIf (lbTel5.Text = "200" And Totaal = "40" And op = "40") Then
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 6."
        ElseIf (lbTel5.Text = "200" And Totaal = "40" And op = "41") Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 6."
        ElseIf (lbTel5.Text = "200" And Totaal = "40" And op = "42") Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 6."
        ElseIf (lbTel5.Text = "200" And Totaal = "40" And op = "43") Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 6."
        ElseIf (lbTel5.Text = "200" And Totaal = "40" And op >= "44") Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 5."

        ElseIf (lbTel6.Text = "41" And Totaal = "40" And op = "40") Then
            picBlij.Visible = True
            Ev1.Text = "Alles    juist ! Bravo,"
        ElseIf (lbTel6.Text = "41" And Totaal = "40" And op = "41") Then
            picBlij.Visible = True
            Ev1.Text = "Maar één fout ! Flink zo,"

        ElseIf (lbTel6.Text = "41" And Totaal = "40" And op = "42") Then
            picFier.Visible = True
            Ev1.Text = "Twee fouten ! Toch goed gewerkt,"

        ElseIf (lbTel6.Text = "41" And Totaal = "40" And op = "43") Then
            picFier.Visible = True
            Ev1.Text = "Drie   fouten ! Toch goed gewerkt,"

        ElseIf (lbTel6.Text = "41" And Totaal = "40" And op >= "44") Then
            picSip.Visible = True
            Ev1.Text = "Te veel fouten ! Goed nadenken,"

        End If

    End Sub

End Class
