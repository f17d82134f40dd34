' Handles a click on Klik2 by testing seven text counters, lbTel1 through lbTel7, against fixed
' values, and acts on the first match only, because the whole test is one If/ElseIf chain. A match
' advances that counter's text by one, writes "2" into Som1 or Som2 and shows goed1 or goed2. The
' matches after the 'keren markers also fill one grid label with a product, put the matching
' multiplication into raadx and reveal goedx. When nothing matches, fout1 and foutx are shown and
' juist turns False, which is the flag the closing sound step reads. The counters are compared as
' strings, so their exact text is the state this handler depends on.
Partial Public Class productenveld_1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Keeps no state of its own between clicks: all it reads comes from label texts, and all it
    ''' changes is written back into controls. sender and e are not used.
    ''' </summary>
    Private Sub Klik2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik2.Click

        ' Starts True so that any matching branch counts as right without setting it. Only the
        ' final Else clears it, and being local it resets on every click.
        Dim juist As Boolean = True
        ' lbTel1 is tested first, so while it holds one of its listed values no other counter is
        ' looked at. Example: with lbTel1 = "10" and lbTel2 = "13", a click turns lbTel1 into "11"
        ' and leaves lbTel2 at "13". On the next click lbTel1 no longer matches, and the lbTel2
        ' test advances it to "14".
        If lbTel1.Text = "10" Then
            ' Advancing means writing the next literal, not parsing and adding one, so each branch
            ' must spell out its own successor value; here "10" becomes "11".
            lbTel1.Text = "11"
            ' Every branch writes the same "2". Som1 gets it from branches that only advance a
            ' counter, and Som2 from branches that also fill a grid label.
            Som1.Text = "2"
            ' This handler only ever sets goed1 to visible and never hides it, so it stays shown
            ' across later clicks, including wrong ones.
            goed1.Visible = True
        ElseIf lbTel1.Text = "13" Then
            lbTel1.Text = "14"
            Som1.Text = "2"
            goed1.Visible = True
        ElseIf lbTel1.Text = "40" Then
            lbTel1.Text = "41"
            Som1.Text = "2"
            goed1.Visible = True
        ElseIf lbTel1.Text = "43" Then
            lbTel1.Text = "44"
            Som1.Text = "2"
            goed1.Visible = True
        ElseIf lbTel1.Text = "64" Then
            lbTel1.Text = "65"
            Som1.Text = "2"
            goed1.Visible = True
        ElseIf lbTel1.Text = "94" Then
            lbTel1.Text = "95"
            Som1.Text = "2"
            goed1.Visible = True

            'som
        ElseIf lbTel2.Text = "13" Then
            ' Reached only when lbTel1 matched none of its six values. String equality is exact,
            ' so a counter text such as "013" or " 13" would fall through to later tests or to the
            ' Else.
            lbTel2.Text = "14"
            Som1.Text = "2"
            goed1.Visible = True
        ElseIf lbTel2.Text = "16" Then
            lbTel2.Text = "17"
            Som1.Text = "2"
            goed1.Visible = True
        ElseIf lbTel2.Text = "19" Then
            lbTel2.Text = "20"
            Som1.Text = "2"
            goed1.Visible = True
        ElseIf lbTel2.Text = "37" Then
            lbTel2.Text = "38"
            Som1.Text = "2"
            goed1.Visible = True
        ElseIf lbTel2.Text = "73" Then
            lbTel2.Text = "74"
            Som1.Text = "2"
            goed1.Visible = True
        ElseIf lbTel2.Text = "76" Then
            lbTel2.Text = "77"
            Som1.Text = "2"
            goed1.Visible = True
        ElseIf lbTel2.Text = "79" Then
            lbTel2.Text = "80"
            Som1.Text = "2"
            goed1.Visible = True
        ElseIf lbTel2.Text = "97" Then
            lbTel2.Text = "98"
            Som1.Text = "2"
            goed1.Visible = True

            'keren
        ElseIf lbTel2.Text = "8" Then
            ' This is the first branch that changes more than the counter. Besides moving lbTel2
            ' from "8" to "9", it writes "12" into lb24 and "2" into Som2, sets raadx to "3 x 4
            ' =   12", and reveals goed2 and goedx.
            lbTel2.Text = "9"
            ' The target label depends on the order of the factors: "32" goes to lb74 with "8 x 4"
            ' but to lb38 with "4 x 8". The label and the raadx text therefore form a pair and
            ' must be changed together.
            lb24.Text = "12"
            Som2.Text = "2"
            goed2.Visible = True
            ' raadx is overwritten, not appended to, so it only shows the sum from the most recent
            ' matching multiplication branch.
            raadx.Text = "3 x 4   =   12"
            goedx.Visible = True
        ElseIf lbTel2.Text = "23" Then
            lbTel2.Text = "24"
            lb74.Text = "32"
            Som2.Text = "2"
            goed2.Visible = True
            raadx.Text = "8 x 4   =   32"
            goedx.Visible = True
        ElseIf lbTel2.Text = "41" Then
            lbTel2.Text = "42"
            lb38.Text = "32"
            Som2.Text = "2"
            goed2.Visible = True
            raadx.Text = "4 x 8   =   32"
            goedx.Visible = True
        ElseIf lbTel2.Text = "56" Then
            lbTel2.Text = "57"
            ' "72" goes to lb88 with "9 x 8" and to lb79 with "8 x 9". The branches for lbTel2,
            ' lbTel4, lbTel5 and lbTel6 reuse these same label and text pairs.
            lb88.Text = "72"
            Som2.Text = "2"
            goed2.Visible = True
            raadx.Text = "9 x 8   =   72"
            goedx.Visible = True
        ElseIf lbTel2.Text = "68" Then
            lbTel2.Text = "69"
            lb33.Text = "12"
            Som2.Text = "2"
            goed2.Visible = True
            raadx.Text = "4 x 3   =   12"
            goedx.Visible = True
        ElseIf lbTel2.Text = "83" Then
            lbTel2.Text = "84"
            lb38.Text = "32"
            Som2.Text = "2"
            goed2.Visible = True
            raadx.Text = "4 x 8   =   32"
            goedx.Visible = True
        ElseIf lbTel2.Text = "101" Then
            lbTel2.Text = "102"
            lb74.Text = "32"
            Som2.Text = "2"
            goed2.Visible = True
            raadx.Text = "8 x 4   =   32"
            goedx.Visible = True
        ElseIf lbTel2.Text = "116" Then
            lbTel2.Text = "117"
            lb79.Text = "72"
            Som2.Text = "2"
            goed2.Visible = True
            raadx.Text = "8 x 9   =   72"
            goedx.Visible = True
            'tel3

            'som
        ElseIf lbTel3.Text = "19" Then
            ' lbTel3 is only tested after all sixteen lbTel2 values have missed. If lbTel2 and
            ' lbTel3 both hold "19" on the same click, only lbTel2 advances.
            lbTel3.Text = "20"
            Som1.Text = "2"
            goed1.Visible = True
        ElseIf lbTel3.Text = "22" Then
            lbTel3.Text = "23"
            Som1.Text = "2"
            goed1.Visible = True
        ElseIf lbTel3.Text = "25" Then
            lbTel3.Text = "26"
            Som1.Text = "2"
            goed1.Visible = True
        ElseIf lbTel3.Text = "40" Then
            lbTel3.Text = "41"
            Som1.Text = "2"
            goed1.Visible = True
        ElseIf lbTel3.Text = "79" Then
            lbTel3.Text = "80"
            Som1.Text = "2"
            goed1.Visible = True
        ElseIf lbTel3.Text = "82" Then
            lbTel3.Text = "83"
            Som1.Text = "2"
            goed1.Visible = True
        ElseIf lbTel3.Text = "85" Then
            lbTel3.Text = "86"
            Som1.Text = "2"
            goed1.Visible = True
        ElseIf lbTel3.Text = "100" Then
            lbTel3.Text = "101"
            Som1.Text = "2"
            goed1.Visible = True
            'keren
        ElseIf lbTel3.Text = "11" Then
            ' Within one counter the order of branches does not matter, because a label holds one
            ' text at a time and no counter lists the same value twice. Only the order between
            ' different counters decides which one moves.
            lbTel3.Text = "12"
            ' For "12" the pairs are fixed: lb24 with "3 x 4", lb33 with "4 x 3", lb16 with "2 x
            ' 6" and lb52 with "6 x 2". Every branch that writes "12" follows this mapping.
            lb33.Text = "12"
            Som2.Text = "2"
            goed2.Visible = True
            raadx.Text = "4 x 3   =   12"
            goedx.Visible = True
        ElseIf lbTel3.Text = "35" Then
            lbTel3.Text = "36"
            lb16.Text = "12"
            Som2.Text = "2"
            goed2.Visible = True
            raadx.Text = "2 x 6   =   12"
            goedx.Visible = True
        ElseIf lbTel3.Text = "50" Then
            lbTel3.Text = "51"
            lb66.Text = "42"
            Som2.Text = "2"
            goed2.Visible = True
            raadx.Text = "7 x 6   =   42"
            goedx.Visible = True
        ElseIf lbTel3.Text = "71" Then
            lbTel3.Text = "72"
            lb24.Text = "12"
            Som2.Text = "2"
            goed2.Visible = True
            raadx.Text = "3 x 4   =   12"
            goedx.Visible = True
        ElseIf lbTel3.Text = "95" Then
            lbTel3.Text = "96"
            lb52.Text = "12"
            Som2.Text = "2"
            goed2.Visible = True
            raadx.Text = "6 x 2   =   12"
            goedx.Visible = True
        ElseIf lbTel3.Text = "110" Then
            lbTel3.Text = "111"
            lb57.Text = "42"
            Som2.Text = "2"
            goed2.Visible = True
            raadx.Text = "6 x 7   =   42"
            goedx.Visible = True
        ElseIf lbTel4.Text = "7" Then
            ' lbTel4's tests follow straight on from lbTel3 without a marker. Its first six values
            ' take the Som1 path and the remaining four the Som2 path.
            lbTel4.Text = "8"
            Som1.Text = "2"
            goed1.Visible = True
        ElseIf lbTel4.Text = "10" Then
            lbTel4.Text = "11"
            Som1.Text = "2"
            goed1.Visible = True
        ElseIf lbTel4.Text = "37" Then
            lbTel4.Text = "38"
            Som1.Text = "2"
            goed1.Visible = True
        ElseIf lbTel4.Text = "67" Then
            lbTel4.Text = "68"
            Som1.Text = "2"
            goed1.Visible = True
        ElseIf lbTel4.Text = "70" Then
            lbTel4.Text = "71"
            Som1.Text = "2"
            goed1.Visible = True
        ElseIf lbTel4.Text = "97" Then
            lbTel4.Text = "98"
            Som1.Text = "2"
            goed1.Visible = True
            'keren
        ElseIf lbTel4.Text = "17" Then
            lbTel4.Text = "18"
            lb57.Text = "42"
            Som2.Text = "2"
            goed2.Visible = True
            raadx.Text = "6 x 7   =   42"
            goedx.Visible = True
        ElseIf lbTel4.Text = "53" Then
            lbTel4.Text = "54"
            lb79.Text = "72"
            Som2.Text = "2"
            goed2.Visible = True
            raadx.Text = "8 x 9   =   72"
            goedx.Visible = True
        ElseIf lbTel4.Text = "77" Then
            lbTel4.Text = "78"
            lb66.Text = "42"
            Som2.Text = "2"
            goed2.Visible = True
            raadx.Text = "7 x 6   =   42"
            goedx.Visible = True
        ElseIf lbTel4.Text = "113" Then
            lbTel4.Text = "114"
            lb88.Text = "72"
            Som2.Text = "2"
            goed2.Visible = True
            raadx.Text = "9 x 8   =   72"
            goedx.Visible = True

            'tel5

            'som
        ElseIf lbTel5.Text = "25" Then
            ' lbTel5 has the longest list in the handler, sixteen values, but it is only consulted
            ' when lbTel1 through lbTel4 all miss.
            lbTel5.Text = "26"
            Som1.Text = "2"
            goed1.Visible = True
        ElseIf lbTel5.Text = "28" Then
            lbTel5.Text = "29"
            Som1.Text = "2"
            goed1.Visible = True
        ElseIf lbTel5.Text = "67" Then
            lbTel5.Text = "68"
            Som1.Text = "2"
            goed1.Visible = True
        ElseIf lbTel5.Text = "70" Then
            lbTel5.Text = "71"
            Som1.Text = "2"
            goed1.Visible = True
        ElseIf lbTel5.Text = "73" Then
            lbTel5.Text = "74"
            Som1.Text = "2"
            goed1.Visible = True
        ElseIf lbTel5.Text = "76" Then
            lbTel5.Text = "77"
            Som1.Text = "2"
            goed1.Visible = True
        ElseIf lbTel5.Text = "103" Then
            lbTel5.Text = "104"
            Som1.Text = "2"
            goed1.Visible = True
            'keren
        ElseIf lbTel5.Text = "8" Then
            lbTel5.Text = "9"
            lb52.Text = "12"
            Som2.Text = "2"
            goed2.Visible = True
            raadx.Text = "6 x 2   =   12"
            goedx.Visible = True
        ElseIf lbTel5.Text = "11" Then
            lbTel5.Text = "12"
            lb16.Text = "12"
            Som2.Text = "2"
            goed2.Visible = True
            raadx.Text = "2 x 6   =   12"
            goedx.Visible = True
        ElseIf lbTel5.Text = "44" Then
            lbTel5.Text = "45"
            lb38.Text = "32"
            Som2.Text = "2"
            goed2.Visible = True
            raadx.Text = "4 x 8   =   32"
            goedx.Visible = True
        ElseIf lbTel5.Text = "47" Then
            lbTel5.Text = "48"
            lb74.Text = "32"
            Som2.Text = "2"
            goed2.Visible = True
            raadx.Text = "8 x 4   =   32"
            goedx.Visible = True
        ElseIf lbTel5.Text = "86" Then
            lbTel5.Text = "87"
            lb88.Text = "72"
            Som2.Text = "2"
            goed2.Visible = True
            raadx.Text = "9 x 8   =   72"
            goedx.Visible = True
        ElseIf lbTel5.Text = "89" Then
            lbTel5.Text = "90"
            lb79.Text = "72"
            Som2.Text = "2"
            goed2.Visible = True
            raadx.Text = "8 x 9   =   72"
            goedx.Visible = True
        ElseIf lbTel5.Text = "107" Then
            lbTel5.Text = "108"
            lb24.Text = "12"
            Som2.Text = "2"
            goed2.Visible = True
            raadx.Text = "3 x 4   =   12"
            goedx.Visible = True
        ElseIf lbTel5.Text = "113" Then
            lbTel5.Text = "114"
            lb88.Text = "72"
            Som2.Text = "2"
            goed2.Visible = True
            raadx.Text = "9 x 8   =   72"
            goedx.Visible = True
        ElseIf lbTel5.Text = "116" Then
            lbTel5.Text = "117"
            lb33.Text = "12"
            Som2.Text = "2"
            goed2.Visible = True
            raadx.Text = "4 x 3   =   12"
            goedx.Visible = True
            'tel6

            'som
        ElseIf lbTel6.Text = "13" Then
            ' lbTel6 shares "13" and "16" with lbTel2's list. Because lbTel2 is tested first, when
            ' both hold "13" lbTel2 advances and lbTel6 stays put.
            lbTel6.Text = "14"
            Som1.Text = "2"
            goed1.Visible = True
        ElseIf lbTel6.Text = "16" Then
            lbTel6.Text = "17"
            Som1.Text = "2"
            goed1.Visible = True
        ElseIf lbTel6.Text = "61" Then
            lbTel6.Text = "62"
            Som1.Text = "2"
            goed1.Visible = True
        ElseIf lbTel6.Text = "64" Then
            lbTel6.Text = "65"
            Som1.Text = "2"
            goed1.Visible = True
        ElseIf lbTel6.Text = "85" Then
            lbTel6.Text = "86"
            Som1.Text = "2"
            goed1.Visible = True
        ElseIf lbTel6.Text = "88" Then
            lbTel6.Text = "89"
            Som1.Text = "2"
            goed1.Visible = True
        ElseIf lbTel6.Text = "100" Then
            lbTel6.Text = "101"
            Som1.Text = "2"
            goed1.Visible = True
        ElseIf lbTel6.Text = "112" Then
            lbTel6.Text = "113"
            Som1.Text = "2"
            goed1.Visible = True
            'keren
        ElseIf lbTel6.Text = "20" Then
            lbTel6.Text = "21"
            lb16.Text = "12"
            Som2.Text = "2"
            goed2.Visible = True
            raadx.Text = "2 x 6   =   12"
            goedx.Visible = True
        ElseIf lbTel6.Text = "23" Then
            lbTel6.Text = "24"
            lb52.Text = "12"
            Som2.Text = "2"
            goed2.Visible = True
            raadx.Text = "6 x 2   =   12"
            goedx.Visible = True
        ElseIf lbTel6.Text = "26" Then
            lbTel6.Text = "27"
            lb66.Text = "42"
            Som2.Text = "2"
            goed2.Visible = True
            raadx.Text = "7 x 6   =   42"
            goedx.Visible = True
        ElseIf lbTel6.Text = "29" Then
            lbTel6.Text = "30"
            lb57.Text = "42"
            Som2.Text = "2"
            goed2.Visible = True
            raadx.Text = "6 x 7   =   42"
            goedx.Visible = True
        ElseIf lbTel6.Text = "74" Then
            lbTel6.Text = "75"
            lb66.Text = "42"
            Som2.Text = "2"
            goed2.Visible = True
            raadx.Text = "7 x 6   =   42"
            goedx.Visible = True
        ElseIf lbTel6.Text = "77" Then
            lbTel6.Text = "78"
            lb57.Text = "42"
            Som2.Text = "2"
            goed2.Visible = True
            raadx.Text = "6 x 7   =   42"
            goedx.Visible = True
        ElseIf lbTel6.Text = "104" Then
            lbTel6.Text = "105"
            lb79.Text = "72"
            Som2.Text = "2"
            goed2.Visible = True
            raadx.Text = "8 x 9   =   72"
            goedx.Visible = True
        ElseIf lbTel6.Text = "107" Then
            lbTel6.Text = "108"
            lb24.Text = "12"
            Som2.Text = "2"
            goed2.Visible = True
            raadx.Text = "3 x 4   =   12"
            goedx.Visible = True
            'tel7

            'som
        ElseIf lbTel7.Text = "1" Then
            ' lbTel7 is the last counter checked, so it only moves when all six earlier counters
            ' sit on values that are not listed.
            lbTel7.Text = "2"
            Som1.Text = "2"
            goed1.Visible = True
        ElseIf lbTel7.Text = "4" Then
            lbTel7.Text = "5"
            Som1.Text = "2"
            goed1.Visible = True
        ElseIf lbTel7.Text = "43" Then
            lbTel7.Text = "44"
            Som1.Text = "2"
            goed1.Visible = True
        ElseIf lbTel7.Text = "46" Then
            lbTel7.Text = "47"
            Som1.Text = "2"
            goed1.Visible = True
        ElseIf lbTel7.Text = "61" Then
            lbTel7.Text = "62"
            Som1.Text = "2"
            goed1.Visible = True
        ElseIf lbTel7.Text = "64" Then
            lbTel7.Text = "65"
            Som1.Text = "2"
            goed1.Visible = True
        ElseIf lbTel7.Text = "79" Then
            lbTel7.Text = "80"
            Som1.Text = "2"
            goed1.Visible = True
        ElseIf lbTel7.Text = "82" Then
            lbTel7.Text = "83"
            Som1.Text = "2"
            goed1.Visible = True
        ElseIf lbTel7.Text = "85" Then
            lbTel7.Text = "86"
            Som1.Text = "2"
            goed1.Visible = True
        ElseIf lbTel7.Text = "88" Then
            lbTel7.Text = "89"
            Som1.Text = "2"
            goed1.Visible = True
        ElseIf lbTel7.Text = "91" Then
            lbTel7.Text = "92"
            Som1.Text = "2"
            goed1.Visible = True
        ElseIf lbTel7.Text = "115" Then
            lbTel7.Text = "116"
            Som1.Text = "2"
            goed1.Visible = True
            'keren
        ElseIf lbTel7.Text = "104" Then
            ' "7 x 6" goes to lb66 and "6 x 7" to lb57, the same pairing the lbTel3, lbTel4 and
            ' lbTel6 branches use for "42".
            lbTel7.Text = "105"
            lb66.Text = "42"
            Som2.Text = "2"
            goed2.Visible = True
            raadx.Text = "7 x 6   =   42"
            goedx.Visible = True
        ElseIf lbTel7.Text = "119" Then
            lbTel7.Text = "120"
            lb57.Text = "42"
            Som2.Text = "2"
            goed2.Visible = True
            raadx.Text = "6 x 7   =   42"
            goedx.Visible = True
        Else
            ' Reached when no counter holds any listed value. No counter or Som label changes, so
            ' repeated wrong clicks leave the state exactly as it was.
            fout1.Visible = True
            ' Like the goed labels, fout1 and foutx are only ever made visible here. After one
            ' miss they stay shown, even when a later click matches.
            foutx.Visible = True
            ' Clearing juist is what stops the sound step after End If from playing on a miss.
            juist = False

        End If
        'geluid link onder luidspreker
        If aan.Visible = True AndAlso juist Then
            ' Runs only after a right branch, and only when aan is visible. The path is
            ' absolute and does not follow the program's own folder. Setting URL starts playback
            ' when the player's autoStart setting is on.
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed4.wav"

        End If

    End Sub

End Class
