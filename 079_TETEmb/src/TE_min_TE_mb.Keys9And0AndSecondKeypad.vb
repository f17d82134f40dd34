' Checks clicks on the keys Klik9 and Klik0 and on four clickable labels, lb1 to lb4, against step
' counters held as text in the labels lbTel1 to lbTel9. Each handler runs an ElseIf chain that
' compares those texts with the steps at which that key is the expected input. On the first match,
' the handler moves that counter to its next step, may write a digit into a display label, and
' makes marker controls visible. When nothing matches, it shows a different set of markers and
' returns at once. A sound file is handed to audio only after a match. All state lives in the
' counter labels' Text, so whatever sets those texts decides which key is accepted next.
Partial Public Class TE_min_TE_mb
    Inherits Form

#Region " Proc Klik knoppen "

    ''' <summary>
    ''' Each branch tests one counter against one exact text, so a counter holding the value in
    ''' another form, such as "044" or with spaces, matches nothing and falls to the Else.
    ''' </summary>
    Private Sub Klik9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik9.Click
        ' The chain stops at the first true test, so lbTel1 is checked before lbTel2 and so on. If
        ' two counters sit on accepted values at once, only the earlier one in this chain is
        ' advanced.
        If lbTel1.Text = "44" Then
            lbTel1.Text = "45"
            e2.Text = "9"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "49" Then
            lbTel1.Text = "50"
            spl1.Text = "9"
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "95" Then
            ' Not every step adds one: 95 goes straight to 101. No lbTel1 branch of this handler
            ' accepts 101, so a second 9 press at that point falls to later counters or the Else.
            lbTel1.Text = "101"
            som3b.Text = "9"
            goed3a.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "4" Then
            lbTel2.Text = "5"
            e2.Text = "9"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "12" Then
            ' Here 12 becomes 21, a jump of nine instead of one. The 32 → 41 and 112 → 121
            ' branches below jump the same way and also write som3b.
            lbTel2.Text = "21"
            som3b.Text = "9"
            goed3a.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "41" Then
            lbTel2.Text = "42"
            t1.Text = "9"
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "61" Then
            lbTel2.Text = "62"
            t1.Text = "9"
            goed1a.Visible = True
            goedx.Visible = True


        ElseIf lbTel2.Text = "44" Then
            lbTel2.Text = "45"
            e2.Text = "9"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "32" Then
            lbTel2.Text = "41"
            som3b.Text = "9"
            goed3a.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "112" Then
            lbTel2.Text = "121"
            som3b.Text = "9"
            goed3a.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "114" Then
            lbTel3.Text = "115"
            e3c.Text = "9"
            goed2b.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "116" Then
            lbTel3.Text = "121"
            e3d.Text = "9"
            goed3b.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "29" Then
            ' lbTel4 accepts 9 at 29, 149 and 169, each advancing by one and writing e3b. The 31,
            ' 151 and 171 branches further down advance by ten and write e3d instead.
            lbTel4.Text = "30"
            e3b.Text = "9"
            goed1b.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "149" Then
            lbTel4.Text = "150"
            e3b.Text = "9"
            goed1b.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "169" Then
            lbTel4.Text = "170"
            e3b.Text = "9"
            goed1b.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "31" Then
            lbTel4.Text = "41"
            e3d.Text = "9"
            goed3b.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "151" Then
            lbTel4.Text = "161"
            e3d.Text = "9"
            goed3b.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "171" Then
            lbTel4.Text = "181"
            e3d.Text = "9"
            goed3b.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "6" Then
            ' For lbTel5 the jump is five (6 → 11, 16 → 21, 46 → 51). lbTel6 below jumps seven (4
            ' → 11, 14 → 21, 44 → 51). Both counters write the same fase2c label and show goed3c.
            lbTel5.Text = "11"
            fase2c.Text = "9"
            goed3c.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "16" Then
            lbTel5.Text = "21"
            fase2c.Text = "9"
            goed3c.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "46" Then
            lbTel5.Text = "51"
            fase2c.Text = "9"
            goed3c.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "4" Then
            lbTel6.Text = "11"
            fase2c.Text = "9"
            goed3c.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "14" Then
            lbTel6.Text = "21"
            fase2c.Text = "9"
            goed3c.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "44" Then
            lbTel6.Text = "51"
            fase2c.Text = "9"
            goed3c.Visible = True
            goedx.Visible = True

        ElseIf lbTel9.Text = "2-" Then
            ' lbTel9 values carry a trailing "-" that the new value lacks: "2-" becomes "3". No
            ' lbTel9 branch matches a text without the dash, so pressing 9 again right after does
            ' not match lbTel9.
            lbTel9.Text = "3"
            een.Text = "9"
            goed2d.Visible = True
            goedx.Visible = True

        ElseIf lbTel9.Text = "7-" Then
            ' Although "8-" is also accepted, the "8" written here lacks the dash, so two 9
            ' presses in a row do not run 7 → 8 → 9.
            lbTel9.Text = "8"
            een.Text = "9"
            goed2d.Visible = True
            goedx.Visible = True

        ElseIf lbTel9.Text = "8-" Then
            lbTel9.Text = "9"
            een.Text = "9"
            goed2d.Visible = True
            goedx.Visible = True

        ElseIf lbTel9.Text = "11-" Then
            lbTel9.Text = "12"
            een.Text = "9"
            goed2d.Visible = True
            goedx.Visible = True

        ElseIf lbTel9.Text = "15-" Then
            lbTel9.Text = "16"
            een.Text = "9"
            goed2d.Visible = True
            goedx.Visible = True

        ElseIf lbTel9.Text = "16-" Then
            lbTel9.Text = "17"
            een.Text = "9"
            goed2d.Visible = True
            goedx.Visible = True

        ElseIf lbTel9.Text = "19-" Then
            lbTel9.Text = "20"
            een.Text = "9"
            goed2d.Visible = True
            goedx.Visible = True

        ElseIf lbTel9.Text = "24-" Then
            lbTel9.Text = "25"
            een.Text = "9"
            goed2d.Visible = True
            goedx.Visible = True


        ElseIf lbTel9.Text = "25-" Then
            lbTel9.Text = "26"
            een.Text = "9"
            goed2d.Visible = True
            goedx.Visible = True

        ElseIf lbTel9.Text = "28-" Then
            lbTel9.Text = "29"
            een.Text = "9"
            goed2d.Visible = True
            goedx.Visible = True

        ElseIf lbTel9.Text = "30-" Then
            lbTel9.Text = "31"
            een.Text = "9"
            goed2d.Visible = True
            goedx.Visible = True

        ElseIf lbTel9.Text = "33-" Then
            lbTel9.Text = "34"
            een.Text = "9"
            goed2d.Visible = True
            goedx.Visible = True

        ElseIf lbTel9.Text = "35-" Then
            lbTel9.Text = "36"
            een.Text = "9"
            goed2d.Visible = True
            goedx.Visible = True
        Else
            ' This is reached only when no counter holds a value accepted for 9. These handlers
            ' never hide the markers shown here, and Exit Sub skips the sound step below.
            fout1a.Visible = True
            fout1b.Visible = True
            fout1c.Visible = True
            fout1d.Visible = True
            foutx.Visible = True
            Exit Sub
        End If
        ' Runs only after a correct branch; a wrong one leaves the Sub first. aan being visible is
        ' what marks sound as switched on.
        If aan.Visible Then
            ' The path is absolute, so it does not depend on the application folder.
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed3.wav"
        End If
    End Sub

    ''' <summary>
    ''' Klik0 follows the same match, advance and mark pattern as Klik9. For counters lbTel1 to
    ''' lbTel4 it writes no digit into any field and only moves the counter and shows markers; only
    ''' the lbTel5 branches write "0", into fase2b.
    ''' </summary>
    Private Sub Klik0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik0.Click
        If lbTel1.Text = "6" Then
            lbTel1.Text = "7"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "12" Then
            lbTel1.Text = "13"
            ' At 12, 32, 52, 72, 92 and 112 the marker shown is picx. At 6, 26, 46, 66, 86 and 106
            ' it is goed2a. The last digit of lbTel1 therefore decides which control appears.
            picx.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "26" Then
            lbTel1.Text = "27"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "46" Then
            lbTel1.Text = "47"
            goed2a.Visible = True
            goedx.Visible = True


        ElseIf lbTel1.Text = "66" Then
            lbTel1.Text = "67"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "86" Then
            lbTel1.Text = "87"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "106" Then
            lbTel1.Text = "107"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "32" Then
            lbTel1.Text = "33"
            picx.Visible = True
            goedx.Visible = True


        ElseIf lbTel1.Text = "52" Then
            lbTel1.Text = "53"
            picx.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "72" Then
            lbTel1.Text = "73"
            picx.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "92" Then
            lbTel1.Text = "93"
            picx.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "112" Then
            lbTel1.Text = "113"
            picx.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "6" Then
            ' lbTel2 accepts 0 every twenty steps from 6 to 146, each time advancing by exactly
            ' one.
            lbTel2.Text = "7"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "26" Then
            lbTel2.Text = "27"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "46" Then
            lbTel2.Text = "47"
            goed2a.Visible = True
            goedx.Visible = True


        ElseIf lbTel2.Text = "66" Then
            lbTel2.Text = "67"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "86" Then
            lbTel2.Text = "87"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "106" Then
            lbTel2.Text = "107"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "126" Then
            lbTel2.Text = "127"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "146" Then
            lbTel2.Text = "147"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "2" Then
            ' lbTel3 has three families: values ending in 2 (2, 22 … 142) show goed2b, values
            ' ending in 9 (9, 29 … 149) show goed1b, and values ending in 1 (11, 31 … 151) also
            ' show goed1b.
            lbTel3.Text = "3"
            goed2b.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "9" Then
            lbTel3.Text = "10"
            goed1b.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "11" Then
            lbTel3.Text = "12"
            goed1b.Visible = True

        ElseIf lbTel3.Text = "22" Then
            lbTel3.Text = "23"
            goed2b.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "42" Then
            lbTel3.Text = "43"
            goed2b.Visible = True
            goedx.Visible = True


        ElseIf lbTel3.Text = "62" Then
            lbTel3.Text = "63"
            goed2b.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "82" Then
            lbTel3.Text = "83"
            goed2b.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "102" Then
            lbTel3.Text = "103"
            goed2b.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "122" Then
            lbTel3.Text = "123"
            goed2b.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "142" Then
            lbTel3.Text = "143"
            goed2b.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "29" Then
            lbTel3.Text = "30"
            goed1b.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "49" Then
            lbTel3.Text = "50"
            goed1b.Visible = True
            goedx.Visible = True


        ElseIf lbTel3.Text = "69" Then
            lbTel3.Text = "70"
            goed1b.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "89" Then
            lbTel3.Text = "90"
            goed1b.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "109" Then
            lbTel3.Text = "110"
            goed1b.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "129" Then
            lbTel3.Text = "130"
            goed1b.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "149" Then
            lbTel3.Text = "150"
            goed1b.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "31" Then
            lbTel3.Text = "32"
            goed1b.Visible = True

        ElseIf lbTel3.Text = "51" Then
            lbTel3.Text = "52"
            goed1b.Visible = True

        ElseIf lbTel3.Text = "71" Then
            lbTel3.Text = "72"
            goed1b.Visible = True


        ElseIf lbTel3.Text = "91" Then
            lbTel3.Text = "92"
            goed1b.Visible = True

        ElseIf lbTel3.Text = "111" Then
            lbTel3.Text = "112"
            goed1b.Visible = True


        ElseIf lbTel3.Text = "131" Then
            lbTel3.Text = "132"
            goed1b.Visible = True


        ElseIf lbTel3.Text = "151" Then
            lbTel3.Text = "152"
            goed1b.Visible = True

        ElseIf lbTel4.Text = "2" Then
            ' lbTel4 accepts 0 at 2 and every twenty steps after it, up to 182. It is reached only
            ' when lbTel3 holds none of its accepted values, because lbTel3 is tested first.
            lbTel4.Text = "3"
            goed2b.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "22" Then
            lbTel4.Text = "23"
            goed2b.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "42" Then
            lbTel4.Text = "43"
            goed2b.Visible = True
            goedx.Visible = True


        ElseIf lbTel4.Text = "62" Then
            lbTel4.Text = "63"
            goed2b.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "82" Then
            lbTel4.Text = "83"
            goed2b.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "102" Then
            lbTel4.Text = "103"
            goed2b.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "122" Then
            lbTel4.Text = "123"
            goed2b.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "142" Then
            lbTel4.Text = "143"
            goed2b.Visible = True
            goedx.Visible = True


        ElseIf lbTel4.Text = "162" Then
            lbTel4.Text = "163"
            goed2b.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "182" Then
            lbTel4.Text = "183"
            goed2b.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "4" Then
            ' lbTel5 takes 0 at every value ending in 4 from 4 to 94, each advancing by one. No
            ' lbTel5 branch here covers 104 or higher.
            lbTel5.Text = "5"
            fase2b.Text = "0"
            goed2c.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "14" Then
            lbTel5.Text = "15"
            fase2b.Text = "0"
            goed2c.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "24" Then
            lbTel5.Text = "25"
            fase2b.Text = "0"
            goed2c.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "34" Then
            lbTel5.Text = "35"
            fase2b.Text = "0"
            goed2c.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "44" Then
            lbTel5.Text = "45"
            fase2b.Text = "0"
            goed2c.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "54" Then
            lbTel5.Text = "55"
            fase2b.Text = "0"
            goed2c.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "64" Then
            lbTel5.Text = "65"
            fase2b.Text = "0"
            goed2c.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "74" Then
            lbTel5.Text = "75"
            fase2b.Text = "0"
            goed2c.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "84" Then
            lbTel5.Text = "85"
            fase2b.Text = "0"
            goed2c.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "94" Then
            lbTel5.Text = "95"
            fase2b.Text = "0"
            goed2c.Visible = True
            goedx.Visible = True
        Else
            ' As in Klik9, all four fout1 markers and foutx become visible and the sub returns
            ' before the sound.
            fout1a.Visible = True
            fout1b.Visible = True
            fout1c.Visible = True
            fout1d.Visible = True
            foutx.Visible = True
            Exit Sub
        End If
        If aan.Visible Then
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed3.wav"
        End If
    End Sub


    ''' <summary>
    ''' lb1 to lb4 work only on the counters lbTel7 and lbTel8 and write into no display label. A
    ''' wrong click shows only fout1 and foutx, a smaller set than the Klik handlers use.
    ''' </summary>
    Private Sub lb1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb1.Click
        ' lbTel7 is tested first, so with lbTel7 at 4, 12 or 26 a click on lb1 advances lbTel7
        ' even if lbTel8 also sits on an accepted value.
        If lbTel7.Text = "4" Then
            lbTel7.Text = "5"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel7.Text = "12" Then
            lbTel7.Text = "13"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel7.Text = "26" Then
            lbTel7.Text = "27"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel8.Text = "2" Then
            lbTel8.Text = "3"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel8.Text = "12" Then
            lbTel8.Text = "13"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel8.Text = "26" Then
            lbTel8.Text = "27"
            goed2.Visible = True
            goedx.Visible = True

        Else
            fout1.Visible = True
            foutx.Visible = True
            Exit Sub

        End If
        ' As in the Klik handlers, the sound is set only on a correct click.
        If aan.Visible Then
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed3.wav"
        End If
    End Sub

    Private Sub lb2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb2.Click
        ' Across the four labels, the lbTel7 values are all distinct: lb1 expects 4, 12, 26; lb2
        ' 2, 18, 24; lb3 9, 14, 21; lb4 1, 17, 22. With lbTel7 at "2", only lb2 matches, unless
        ' lbTel8 happens to hold one of another label's values.
        If lbTel7.Text = "2" Then
            lbTel7.Text = "3"
            goed2.Visible = True
            goedx.Visible = True


        ElseIf lbTel7.Text = "18" Then
            lbTel7.Text = "19"
            goed2.Visible = True
            goedx.Visible = True


        ElseIf lbTel7.Text = "24" Then
            lbTel7.Text = "25"
            goed2.Visible = True
            goedx.Visible = True


        ElseIf lbTel8.Text = "4" Then
            lbTel8.Text = "5"
            goed2.Visible = True
            goedx.Visible = True


        ElseIf lbTel8.Text = "18" Then
            lbTel8.Text = "19"
            goed2.Visible = True
            goedx.Visible = True


        ElseIf lbTel8.Text = "21" Then
            lbTel8.Text = "22"
            ' This branch shows goed1 rather than goed2, which the other lbTel8 branches of lb2
            ' use.
            goed1.Visible = True
            goedx.Visible = True

        Else
            fout1.Visible = True
            foutx.Visible = True
            Exit Sub
        End If
        If aan.Visible Then
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed3.wav"
        End If
    End Sub

    Private Sub lb3_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb3.Click
        ' The marker depends on the step, not the label: lb3 shows goed3 at lbTel7 9, goed2 at 14
        ' and goed1 at 21.
        If lbTel7.Text = "9" Then
            lbTel7.Text = "10"
            goed3.Visible = True
            goedx.Visible = True

        ElseIf lbTel7.Text = "14" Then
            lbTel7.Text = "15"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel7.Text = "21" Then
            lbTel7.Text = "22"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel8.Text = "6" Then
            lbTel8.Text = "7"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel8.Text = "17" Then
            lbTel8.Text = "18"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel8.Text = "24" Then
            lbTel8.Text = "25"
            goed2.Visible = True
            goedx.Visible = True


        Else
            fout1.Visible = True
            foutx.Visible = True
            Exit Sub
        End If
        If aan.Visible Then
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed3.wav"
        End If
    End Sub

    Private Sub lb4_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb4.Click
        ' Traced: with lbTel7 at "1", lb4 makes it "2" and lb2 then makes it "3". At "3" none of
        ' lb1 to lb4 has a lbTel7 branch, so the next click lands on lbTel8's branches or the
        ' Else.
        If lbTel7.Text = "1" Then
            lbTel7.Text = "2"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "17" Then
            lbTel7.Text = "18"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "22" Then
            lbTel7.Text = "23"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel8.Text = "8" Then
            lbTel8.Text = "9"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel8.Text = "14" Then
            lbTel8.Text = "15"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel8.Text = "29" Then
            ' lbTel8 at 29 is the highest value any of lb1 to lb4 accepts for that counter; it
            ' moves to 30 and shows goed3.
            lbTel8.Text = "30"
            goed3.Visible = True
            goedx.Visible = True


        Else
            ' On a wrong click, fout1 and foutx appear and the sub leaves before the sound check.
            fout1.Visible = True
            foutx.Visible = True
            Exit Sub

        End If
        If aan.Visible Then
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed3.wav"
        End If
    End Sub

#End Region

End Class
