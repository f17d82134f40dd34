' Handles the Klik1 button by moving at most one of the form's step counters, which are the texts
' of labels lbTel1 through lbTel6, and by showing markers for the result. A matched value is
' stepped by one and shows a row marker (goed1a, goed2a, goed1b, goed2b, goed1c or goed2c). Some
' branches also set a flag label such as AE, tot10, splits, af10, tot10b, af10b, stap1b or stap2b
' to "1". When lbTel5 sits on certain values while a flag label still reads "?", a hint goes to
' raadx and no counter moves. Klik0_Click steps other values of the same labels, so a counter can
' climb by alternating between the two buttons.
Imports System.Data.SqlServerCe
Partial Public Class min_tot_20_mb
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each click moves at most one step counter, and only by one, because the ElseIf chain stops
    ''' at the first match. Counters are label texts compared as exact strings, so a value such as
    ''' "01", or one not listed, falls through to later labels or to the Else branch. This handler
    ''' only ever shows markers and never hides one.
    ''' </summary>
    Private Sub Klik1_Click(sender As Object, e As EventArgs) Handles Klik1.Click
        ' The snapshot is taken before any branch runs. The final sound test compares it with a
        ' second Tellerstand call, and that comparison is how the handler tells a stepped counter
        ' from a hint or the Else branch.
        Dim tellersVoor As String = Tellerstand()
        ' Labels are checked in order, lbTel1 first and lbTel6 last. A later label is only looked
        ' at when the earlier ones hold none of the listed values, so adding a value to an earlier
        ' label can hide a branch of a later one.
        If lbTel1.Text = "1" Then
            ' Values ending in 1 or 5 step to the next number and show goed1a. A value ending in 6
            ' is left to Klik0_Click, so lbTel1 "15" becomes "16" here and "17" on a Klik0 click.
            lbTel1.Text = "2" : goed1a.Visible = True
        ElseIf lbTel1.Text = "11" Then
            lbTel1.Text = "12" : goed1a.Visible = True
        ElseIf lbTel1.Text = "21" Then
            lbTel1.Text = "22" : goed1a.Visible = True
        ElseIf lbTel1.Text = "31" Then
            lbTel1.Text = "32" : goed1a.Visible = True
        ElseIf lbTel1.Text = "41" Then
            lbTel1.Text = "42" : goed1a.Visible = True
        ElseIf lbTel1.Text = "51" Then
            lbTel1.Text = "52" : goed1a.Visible = True
        ElseIf lbTel1.Text = "61" Then
            lbTel1.Text = "62" : goed1a.Visible = True
        ElseIf lbTel1.Text = "71" Then
            lbTel1.Text = "72" : goed1a.Visible = True
        ElseIf lbTel1.Text = "81" Then
            lbTel1.Text = "82" : goed1a.Visible = True
        ElseIf lbTel1.Text = "91" Then
            lbTel1.Text = "92" : goed1a.Visible = True
        ElseIf lbTel1.Text = "5" Then
            ' Only the 5-to-6 step happens on this button. The 6-to-7 step that follows belongs to
            ' Klik0_Click, which shows goed2a for it.
            lbTel1.Text = "6" : goed1a.Visible = True
        ElseIf lbTel1.Text = "15" Then
            lbTel1.Text = "16" : goed1a.Visible = True
        ElseIf lbTel1.Text = "25" Then
            lbTel1.Text = "26" : goed1a.Visible = True
        ElseIf lbTel1.Text = "35" Then
            lbTel1.Text = "36" : goed1a.Visible = True
        ElseIf lbTel1.Text = "45" Then
            lbTel1.Text = "46" : goed1a.Visible = True
        ElseIf lbTel1.Text = "55" Then
            lbTel1.Text = "56" : goed1a.Visible = True
        ElseIf lbTel1.Text = "65" Then
            lbTel1.Text = "66" : goed1a.Visible = True
        ElseIf lbTel1.Text = "75" Then
            lbTel1.Text = "76" : goed1a.Visible = True
        ElseIf lbTel1.Text = "85" Then
            lbTel1.Text = "86" : goed1a.Visible = True
        ElseIf lbTel1.Text = "95" Then
            lbTel1.Text = "96" : goed1a.Visible = True
            '
        ElseIf lbTel1.Text = "72" Then
            ' "72" is reached from the "71" branch above on an earlier click, so 71 to 72 to 73
            ' takes two Klik1 clicks. Only the second click sets AE, and it shows no goedx.
            lbTel1.Text = "73" : AE.Text = "1" : goed2a.Visible = True
            '
        ElseIf lbTel1.Text = "74" Then
            ' Values can chain across clicks. Here "74" becomes "75", and on the next click the
            ' "75" branch above turns it into "76", so neighbouring values mean separate clicks.
            lbTel1.Text = "75" : tot10.Text = "1" : goed2a.Visible = True : goedx.Visible = True
            'splitsen
        ElseIf lbTel1.Text = "57" Then
            ' Each of these steps sets splits to "1" and shows goedx as well as goed1a. The plain
            ' value branches above show goed1a alone.
            lbTel1.Text = "58" : splits.Text = "1" : goed1a.Visible = True : goedx.Visible = True
        ElseIf lbTel1.Text = "67" Then
            lbTel1.Text = "68" : splits.Text = "1" : goed1a.Visible = True : goedx.Visible = True
        ElseIf lbTel1.Text = "87" Then
            lbTel1.Text = "88" : splits.Text = "1" : goed1a.Visible = True : goedx.Visible = True
            '
        ElseIf lbTel1.Text = "58" Then
            ' "58" is what the "57" branch leaves behind. A click that sets splits is therefore
            ' followed by one that sets af10, and the same goes for "67"/"68" and "87"/"88".
            lbTel1.Text = "59" : af10.Text = "1" : goed2a.Visible = True
        ElseIf lbTel1.Text = "68" Then
            lbTel1.Text = "69" : af10.Text = "1" : goed2a.Visible = True
        ElseIf lbTel1.Text = "88" Then
            lbTel1.Text = "89" : af10.Text = "1" : goed2a.Visible = True
            'toptoewijzing
        ElseIf lbTel2.Text = "1" Then
            ' For lbTel2 only the 1 and 5 values of the even tens (1, 21, 41 and so on) are
            ' listed. An odd-ten value such as "11" falls through to lbTel3 and later labels.
            lbTel2.Text = "2" : goed1a.Visible = True
        ElseIf lbTel2.Text = "21" Then
            lbTel2.Text = "22" : goed1a.Visible = True
        ElseIf lbTel2.Text = "41" Then
            lbTel2.Text = "42" : goed1a.Visible = True
        ElseIf lbTel2.Text = "61" Then
            lbTel2.Text = "62" : goed1a.Visible = True
        ElseIf lbTel2.Text = "81" Then
            lbTel2.Text = "82" : goed1a.Visible = True
        ElseIf lbTel2.Text = "5" Then
            lbTel2.Text = "6" : goed1a.Visible = True
        ElseIf lbTel2.Text = "25" Then
            lbTel2.Text = "26" : goed1a.Visible = True
        ElseIf lbTel2.Text = "45" Then
            lbTel2.Text = "46" : goed1a.Visible = True
        ElseIf lbTel2.Text = "65" Then
            lbTel2.Text = "66" : goed1a.Visible = True
        ElseIf lbTel2.Text = "85" Then
            lbTel2.Text = "86" : goed1a.Visible = True
        ElseIf lbTel2.Text = "7" Then
            ' This is the lbTel2 version of the split pair. "7" goes to "8" and sets splits, and
            ' the next click takes "8" to "9" and sets af10.
            lbTel2.Text = "8" : splits.Text = "1" : goed1a.Visible = True : goedx.Visible = True
            '
        ElseIf lbTel2.Text = "8" Then
            lbTel2.Text = "9" : af10.Text = "1" : goed2a.Visible = True
            '
        ElseIf lbTel2.Text = "13" Then
            ' A worked chain: "13" becomes "14" and sets tot10, the next Klik1 click turns "14"
            ' into "15" with goed2a, and a Klik0 click then turns "15" into "16".
            lbTel2.Text = "14" : tot10.Text = "1" : goed1a.Visible = True : goedx.Visible = True
            '
        ElseIf lbTel2.Text = "14" Then
            ' Values ending in 4 and 8 step with goed2a, the second-place marker, unlike the 1 and
            ' 5 values above, which show goed1a.
            lbTel2.Text = "15" : goed2a.Visible = True
        ElseIf lbTel2.Text = "34" Then
            lbTel2.Text = "35" : goed2a.Visible = True
        ElseIf lbTel2.Text = "54" Then
            lbTel2.Text = "55" : goed2a.Visible = True
        ElseIf lbTel2.Text = "74" Then
            lbTel2.Text = "75" : goed2a.Visible = True
        ElseIf lbTel2.Text = "94" Then
            lbTel2.Text = "95" : goed2a.Visible = True

        ElseIf lbTel2.Text = "18" Then
            lbTel2.Text = "19" : goed2a.Visible = True
        ElseIf lbTel2.Text = "38" Then
            lbTel2.Text = "39" : goed2a.Visible = True
        ElseIf lbTel2.Text = "58" Then
            lbTel2.Text = "59" : goed2a.Visible = True
        ElseIf lbTel2.Text = "78" Then
            lbTel2.Text = "79" : goed2a.Visible = True
        ElseIf lbTel2.Text = "98" Then
            lbTel2.Text = "99" : goed2a.Visible = True
            '
        ElseIf lbTel3.Text = "1" Then
            ' lbTel3 is reached only when lbTel1 and lbTel2 hold none of their listed values, so a
            ' leftover listed value on an earlier label blocks every step here.
            lbTel3.Text = "2" : goed1a.Visible = True
        ElseIf lbTel3.Text = "11" Then
            lbTel3.Text = "12" : goed1a.Visible = True
        ElseIf lbTel3.Text = "21" Then
            lbTel3.Text = "22" : goed1a.Visible = True
        ElseIf lbTel3.Text = "31" Then
            lbTel3.Text = "32" : goed1a.Visible = True
        ElseIf lbTel3.Text = "41" Then
            lbTel3.Text = "42" : goed1a.Visible = True
        ElseIf lbTel3.Text = "51" Then
            lbTel3.Text = "52" : goed1a.Visible = True
        ElseIf lbTel3.Text = "61" Then
            lbTel3.Text = "62" : goed1a.Visible = True
        ElseIf lbTel3.Text = "71" Then
            lbTel3.Text = "72" : goed1a.Visible = True
        ElseIf lbTel3.Text = "81" Then
            lbTel3.Text = "82" : goed1a.Visible = True
        ElseIf lbTel3.Text = "91" Then
            lbTel3.Text = "92" : goed1a.Visible = True

        ElseIf lbTel3.Text = "5" Then
            lbTel3.Text = "6" : goed1a.Visible = True
        ElseIf lbTel3.Text = "15" Then
            lbTel3.Text = "16" : goed1a.Visible = True
        ElseIf lbTel3.Text = "25" Then
            lbTel3.Text = "26" : goed1a.Visible = True
        ElseIf lbTel3.Text = "35" Then
            lbTel3.Text = "36" : goed1a.Visible = True
        ElseIf lbTel3.Text = "45" Then
            lbTel3.Text = "46" : goed1a.Visible = True
        ElseIf lbTel3.Text = "55" Then
            lbTel3.Text = "56" : goed1a.Visible = True
        ElseIf lbTel3.Text = "65" Then
            lbTel3.Text = "66" : goed1a.Visible = True
        ElseIf lbTel3.Text = "75" Then
            lbTel3.Text = "76" : goed1a.Visible = True
        ElseIf lbTel3.Text = "85" Then
            lbTel3.Text = "86" : goed1a.Visible = True
        ElseIf lbTel3.Text = "95" Then
            lbTel3.Text = "96" : goed1a.Visible = True

        ElseIf lbTel3.Text = "22" Then
            ' "22" and "32" are what the "21" and "31" branches leave, so AE is set on the second
            ' of two Klik1 clicks.
            lbTel3.Text = "23" : AE.Text = "1" : goed2a.Visible = True
        ElseIf lbTel3.Text = "32" Then
            lbTel3.Text = "33" : AE.Text = "1" : goed2a.Visible = True
            '
        ElseIf lbTel3.Text = "24" Then
            ' A worked chain: "24" becomes "25" here and sets tot10, the "25" branch above turns
            ' it into "26" on the next click, and Klik0_Click then makes it "27".
            lbTel3.Text = "25" : tot10.Text = "1" : goed2a.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "34" Then
            lbTel3.Text = "35" : tot10.Text = "1" : goed2a.Visible = True : goedx.Visible = True
            '
        ElseIf lbTel3.Text = "47" Then
            ' A longer chain: "45" goes to "46" here, Klik0_Click turns it into "47", then this
            ' branch sets splits with "48", and the next branch sets af10 with "49".
            lbTel3.Text = "48" : splits.Text = "1" : goed1a.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "48" Then
            lbTel3.Text = "49" : af10.Text = "1" : goed2a.Visible = True
        ElseIf lbTel3.Text = "97" Then
            lbTel3.Text = "98" : splits.Text = "1" : goed1a.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "98" Then
            lbTel3.Text = "99" : af10.Text = "1" : goed2a.Visible = True
            'splits 
        ElseIf lbTel4.Text = "2" Then
            ' Values ending in 2 step to 3 with goed2a. Klik0_Click steps the resulting 3 to 4
            ' with goed1a, so both buttons share this row.
            lbTel4.Text = "3" : goed2a.Visible = True
        ElseIf lbTel4.Text = "12" Then
            lbTel4.Text = "13" : goed2a.Visible = True
        ElseIf lbTel4.Text = "22" Then
            lbTel4.Text = "23" : goed2a.Visible = True
        ElseIf lbTel4.Text = "32" Then
            lbTel4.Text = "33" : goed2a.Visible = True
        ElseIf lbTel4.Text = "42" Then
            lbTel4.Text = "43" : goed2a.Visible = True
        ElseIf lbTel4.Text = "52" Then
            lbTel4.Text = "53" : goed2a.Visible = True
        ElseIf lbTel4.Text = "62" Then
            lbTel4.Text = "63" : goed2a.Visible = True
        ElseIf lbTel4.Text = "72" Then
            lbTel4.Text = "73" : goed2a.Visible = True
        ElseIf lbTel4.Text = "82" Then
            lbTel4.Text = "83" : goed2a.Visible = True
        ElseIf lbTel4.Text = "92" Then
            lbTel4.Text = "93" : goed2a.Visible = True
        ElseIf lbTel4.Text = "14" Then
            ' "14" sets splits1d2 and shows goedx, and the following click turns "15" into "16"
            ' and sets splits1d3. "13" gets to "14" only through Klik0_Click, so this pair comes
            ' after a Klik0 step.
            lbTel4.Text = "15" : splits1d2.Text = "1" : goed2a.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "15" Then
            lbTel4.Text = "16" : splits1d3.Text = "1" : goed1a.Visible = True

        ElseIf lbTel4.Text = "84" Then
            lbTel4.Text = "85" : splits1d2.Text = "1" : goed2a.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "85" Then
            lbTel4.Text = "86" : splits1d3.Text = "1" : goed1a.Visible = True

            'tot10b
        ElseIf lbTel5.Text = "31" Then
            ' Because this branch is tested before the hint below, lbTel5 "31" and "61" always
            ' step here. For those values the tot10b hint cannot fire from this handler.
            lbTel5.Text = "32" : tot10b.Text = "1" : goed1b.Visible = True : goedx.Visible = True
        ElseIf lbTel5.Text = "61" Then
            lbTel5.Text = "62" : tot10b.Text = "1" : goed1b.Visible = True : goedx.Visible = True
        ElseIf lbTel5.Text = "91" Then
            lbTel5.Text = "92" : tot10b.Text = "1" : goed1b.Visible = True : goedx.Visible = True
            '
        ElseIf lbTel5.Text = "24" Then
            ' Setting af10b to "1" ends the "8  is  7  en  ?" hint that Klik0_Click shows while
            ' lbTel5 is "24" and af10b is "?". This handler's own hint list has no "24" entry.
            lbTel5.Text = "25" : af10b.Text = "1" : goed2b.Visible = True : goedx.Visible = True
            'foutb2
        ElseIf lbTel5.Text = "1" And tot10b.Text = "?" Or lbTel5.Text = "11" And tot10b.Text = "?" Or lbTel5.Text = "21" And tot10b.Text = "?" Or
               lbTel5.Text = "31" And tot10b.Text = "?" Or lbTel5.Text = "41" And tot10b.Text = "?" Or lbTel5.Text = "51" And tot10b.Text = "?" Or
               lbTel5.Text = "61" And tot10b.Text = "?" Or lbTel5.Text = "71" And tot10b.Text = "?" Or lbTel5.Text = "81" And tot10b.Text = "?" Then
            ' The condition above relies on And binding tighter than Or, so each counter value is
            ' paired with its own tot10b check. The hint only shows while tot10b is still "?",
            ' which is the value it holds until a branch sets it to "1".
            fout1b.Visible = True : raadx.Text = "Ik doe af tot 10 !" : foutx.Visible = True
            'fout 10
        ElseIf lbTel5.Text = "3" And tienTx.Text = "?" Or lbTel5.Text = "13" And tienTx.Text = "?" Or lbTel5.Text = "23" And tienTx.Text = "?" Or
                lbTel5.Text = "33" And tienTx.Text = "?" Or lbTel5.Text = "43" And tienTx.Text = "?" Or lbTel5.Text = "53" And tienTx.Text = "?" Or
                lbTel5.Text = "63" And tienTx.Text = "?" Or lbTel5.Text = "73" And tienTx.Text = "?" Or lbTel5.Text = "83" And tienTx.Text = "?" Or
                 lbTel5.Text = "93" And tienTx.Text = "?" Then
            ' Values ending in 3 give this hint only while tienTx is "?". Otherwise they fall
            ' through the af10b tests, which list no value ending in 3, to lbTel6 and then to
            ' Else. On Klik0_Click the same values step to the next number instead.
            fout1b.Visible = True : raadx.Text = "Ga verder met  10 !" : foutx.Visible = True

        ElseIf lbTel5.Text = "4" And af10b.Text = "?" Then
            ' Each hint asks for the missing part of a split. For example, "5  is  2  en  ?" has 3
            ' as the missing part, since 2 + 3 = 5.
            fout1b.Visible = True : raadx.Text = "5  is  2  en  ?" : foutx.Visible = True
        ElseIf lbTel5.Text = "14" And af10b.Text = "?" Then
            ' These hints match Klik0_Click's text for text, value for value. A hint branch stops
            ' the chain, so lbTel6 cannot move on a click that shows a hint.
            fout1b.Visible = True : raadx.Text = "9  is  5  en  ?" : foutx.Visible = True
        ElseIf lbTel5.Text = "34" And af10b.Text = "?" Then
            fout1b.Visible = True : raadx.Text = "7  is  1  en  ?" : foutx.Visible = True
        ElseIf lbTel5.Text = "44" And af10b.Text = "?" Then
            fout1b.Visible = True : raadx.Text = "8  is  6  en  ?" : foutx.Visible = True
        ElseIf lbTel5.Text = "54" And af10b.Text = "?" Then
            fout1b.Visible = True : raadx.Text = "7  is  3  en  ?" : foutx.Visible = True
        ElseIf lbTel5.Text = "64" And af10b.Text = "?" Then
            fout1b.Visible = True : raadx.Text = "5  is  1  en  ?" : foutx.Visible = True
        ElseIf lbTel5.Text = "74" And af10b.Text = "?" Then
            fout1b.Visible = True : raadx.Text = "6  is  4  en  ?" : foutx.Visible = True
        ElseIf lbTel5.Text = "84" And af10b.Text = "?" Then
            fout1b.Visible = True : raadx.Text = "8  is  2  en  ?" : foutx.Visible = True
        ElseIf lbTel5.Text = "94" And af10b.Text = "?" Then
            fout1b.Visible = True : raadx.Text = "9  is  1  en  ?" : foutx.Visible = True
            'splitsen
        ElseIf lbTel6.Text = "2" Then
            ' lbTel6 runs past 100 ("101", "188"), so these are exact strings of up to three
            ' digits. The "c" markers belong to this row, with stap1b or stap2b set by each step.
            lbTel6.Text = "3" : stap2b.Text = "1" : goed2c.Visible = True
        ElseIf lbTel6.Text = "6" Then
            lbTel6.Text = "7" : stap1b.Text = "1" : goed1c.Visible = True
        ElseIf lbTel6.Text = "16" Then
            lbTel6.Text = "17" : stap1b.Text = "1" : goed1c.Visible = True
        ElseIf lbTel6.Text = "21" Then
            lbTel6.Text = "22" : stap1b.Text = "1" : goed1c.Visible = True
        ElseIf lbTel6.Text = "46" Then
            lbTel6.Text = "47" : stap1b.Text = "1" : goed1c.Visible = True
        ElseIf lbTel6.Text = "81" Then
            lbTel6.Text = "82" : stap1b.Text = "1" : goed1c.Visible = True
        ElseIf lbTel6.Text = "101" Then
            ' "101" and "102" are listed one after the other, so "101" gives "102" with stap1b and
            ' goed1c, and the next click gives "103" with stap2b and goed2c.
            lbTel6.Text = "102" : stap1b.Text = "1" : goed1c.Visible = True
        ElseIf lbTel6.Text = "116" Then
            lbTel6.Text = "117" : stap1b.Text = "1" : goed1c.Visible = True
        ElseIf lbTel6.Text = "146" Then
            lbTel6.Text = "147" : stap1b.Text = "1" : goed1c.Visible = True
        ElseIf lbTel6.Text = "77" Then
            lbTel6.Text = "78" : stap2b.Text = "1" : goed2c.Visible = True
        ElseIf lbTel6.Text = "92" Then
            lbTel6.Text = "93" : stap2b.Text = "1" : goed2c.Visible = True
        ElseIf lbTel6.Text = "97" Then
            lbTel6.Text = "98" : stap2b.Text = "1" : goed2c.Visible = True
        ElseIf lbTel6.Text = "102" Then
            lbTel6.Text = "103" : stap2b.Text = "1" : goed2c.Visible = True
        ElseIf lbTel6.Text = "107" Then
            lbTel6.Text = "108" : stap2b.Text = "1" : goed2c.Visible = True
        ElseIf lbTel6.Text = "137" Then
            lbTel6.Text = "138" : stap2b.Text = "1" : goed2c.Visible = True
        ElseIf lbTel6.Text = "182" Then
            lbTel6.Text = "183" : stap2b.Text = "1" : goed2c.Visible = True
        ElseIf lbTel6.Text = "187" Then
            ' This is the last listed value. Anything above "188", or any value not listed here,
            ' reaches the Else branch unless an earlier label matched.
            lbTel6.Text = "188" : stap2b.Text = "1" : goed2c.Visible = True
        Else
            ' Nothing matched, so no counter moves. All three rows and foutx are marked because
            ' this handler does not track which row is active.
            fout1a.Visible = True : fout1b.Visible = True : fout1c.Visible = True : foutx.Visible = True ' fout
        End If
        ' This runs only after a right answer, which moves a counter on; the hint and Else
        ' branches move none. When aan is hidden the click makes no sound.
        If aan.Visible And Tellerstand() <> tellersVoor Then audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed3.wav"

    End Sub
End Class
