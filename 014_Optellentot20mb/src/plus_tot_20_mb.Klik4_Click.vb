' Handles a click on the Klik4 button: it checks the step counters lbTel1 to lbTel6 in that order
' and handles the first known state. In a matched step the counter moves to its next value, an
' answer label gets "4" ("14" in question 6b), a goed mark appears, and in some steps the Geel and
' Rood labels change colour, border or visibility. Some lbTel4 states with a "?" still open show a
' fout mark and a hint in lbRaad5 and leave the counter as it is. An unknown state shows every
' fout mark. Comparing the TellersStand() snapshot with its value after the chain decides whether
' the sound plays.
Partial Public Class plus_tot_20_mb
    Inherits System.Windows.Forms.Form

    Private Sub Klik4_Click(sender As System.Object, e As System.EventArgs) Handles Klik4.Click
        ' Taken before any branch touches a label, so the check at the end can compare the
        ' counters before and after this click.
        Dim oudeTellers As String = TellersStand()

        'vraag 4a
        If lbTel1.Text = "72" Then 'start som 72 + 1
            lbTel1.Text = "73"
            lbTerm2.Text = "4"
            goed2a.Visible = True
            'vraag 4b
        ElseIf lbTel1.Text = "23" Then 'start  som 23 + 1
            ' The 23 and 93 branches make the same visual changes; only the counter value differs
            ' (23 becomes 24, 93 becomes 94).
            lbTel1.Text = "24"
            lbTot10.Text = "4"
            goed1a.Visible = True
            Rood7.Visible = True
            Rood8.Visible = True
            Rood9.Visible = True
            Rood10.Visible = True
            ' Rood7 to Rood10 are shown and turned SandyBrown, and Geel1 to Geel4 become
            ' DeepSkyBlue, so the two groups stand apart by colour.
            Rood7.BackColor = Color.SandyBrown
            Rood8.BackColor = Color.SandyBrown
            Rood9.BackColor = Color.SandyBrown
            Rood10.BackColor = Color.SandyBrown
            Geel1.BackColor = Color.DeepSkyBlue
            Geel2.BackColor = Color.DeepSkyBlue
            Geel3.BackColor = Color.DeepSkyBlue
            Geel4.BackColor = Color.DeepSkyBlue
            'begin bewerking
            Geel1.BorderStyle = Windows.Forms.BorderStyle.Fixed3D
            Geel2.BorderStyle = Windows.Forms.BorderStyle.Fixed3D
            Geel3.BorderStyle = Windows.Forms.BorderStyle.Fixed3D
            Geel4.BorderStyle = Windows.Forms.BorderStyle.Fixed3D
            goedx.Visible = True
        ElseIf lbTel1.Text = "93" Then 'start  som 93 + 1
            ' Same changes as the 23 branch, for the sum that starts at 93.
            lbTel1.Text = "94"
            lbTot10.Text = "4"
            goed1a.Visible = True
            Rood7.Visible = True
            Rood8.Visible = True
            Rood9.Visible = True
            Rood10.Visible = True
            Rood7.BackColor = Color.SandyBrown
            Rood8.BackColor = Color.SandyBrown
            Rood9.BackColor = Color.SandyBrown
            Rood10.BackColor = Color.SandyBrown
            Geel1.BackColor = Color.DeepSkyBlue
            Geel2.BackColor = Color.DeepSkyBlue
            Geel3.BackColor = Color.DeepSkyBlue
            Geel4.BackColor = Color.DeepSkyBlue
            Geel1.BorderStyle = Windows.Forms.BorderStyle.Fixed3D
            Geel2.BorderStyle = Windows.Forms.BorderStyle.Fixed3D
            Geel3.BorderStyle = Windows.Forms.BorderStyle.Fixed3D
            Geel4.BorderStyle = Windows.Forms.BorderStyle.Fixed3D
            goedx.Visible = True


            'vraag 4c
        ElseIf lbTel1.Text = "86" Then
            ' Question 4c runs over several clicks on lbTel1: 86 becomes 87, then 87 becomes 88,
            ' and later 89 jumps straight to 91. Each click fills a different answer label.
            lbTel1.Text = "87"
            lbSpl.Text = "4"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "87" Then
            ' This middle step shows goed1a but not goedx. Geel1, Geel2 and Geel4 go back to
            ' SandyBrown with no border, Geel5 to Geel7 are hidden, and Geel3 is left as it was.
            lbTel1.Text = "88"
            lbBij10.Text = "4"
            goed1a.Visible = True
            Geel1.BackColor = Color.SandyBrown
            Geel2.BackColor = Color.SandyBrown
            Geel4.BackColor = Color.SandyBrown
            'begin bewerking
            Geel1.BorderStyle = Windows.Forms.BorderStyle.None
            Geel2.BorderStyle = Windows.Forms.BorderStyle.None
            Geel4.BorderStyle = Windows.Forms.BorderStyle.None
            Geel5.Visible = False
            Geel6.Visible = False
            Geel7.Visible = False
        ElseIf lbTel1.Text = "89" Then
            ' The counter jumps two places here, from 89 to 91, not by one.
            lbTel1.Text = "91"
            lbSomE.Text = "4"
            goed3a.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "1" Then
            ' The lbTel2 states differ in how many Geel labels they show: eight for 1, nine for 41
            ' and seven for 91. Labels that are not listed keep their current visibility.
            lbTel2.Text = "2"
            lbTerm1.Text = "4"
            goed1a.Visible = True
            Geel1.Visible = True
            Geel2.Visible = True
            Geel3.Visible = True
            Geel4.Visible = True
            Geel5.Visible = True
            Geel6.Visible = True
            Geel7.Visible = True
            Geel8.Visible = True
        ElseIf lbTel2.Text = "41" Then
            lbTel2.Text = "42"
            lbTerm1.Text = "4"
            goed1a.Visible = True
            Geel1.Visible = True
            Geel2.Visible = True
            Geel3.Visible = True
            Geel4.Visible = True
            Geel5.Visible = True
            Geel6.Visible = True
            Geel7.Visible = True
            Geel8.Visible = True
            Geel9.Visible = True
        ElseIf lbTel2.Text = "91" Then
            lbTel2.Text = "92"
            lbTerm1.Text = "4"
            goed1a.Visible = True
            Geel1.Visible = True
            Geel2.Visible = True
            Geel3.Visible = True
            Geel4.Visible = True
            Geel5.Visible = True
            Geel6.Visible = True
            Geel7.Visible = True

        ElseIf lbTel2.Text = "87" Then
            ' Only reached when lbTel1 matched none of its values. Even when lbTel1 is itself at
            ' 87 or 88, its own branches run first and lbTel2 is never checked.
            lbTel2.Text = "88"
            lbSpl.Text = "4"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "88" Then
            ' Geel1 to Geel4 become SandyBrown with no border and Geel5 and Geel6 are hidden. The
            ' 87 branch of lbTel1 also changes Geel5 to Geel7.
            lbTel2.Text = "89"
            lbBij10.Text = "4"
            goed2a.Visible = True
            Geel1.BackColor = Color.SandyBrown
            Geel2.BackColor = Color.SandyBrown
            Geel3.BackColor = Color.SandyBrown
            Geel4.BackColor = Color.SandyBrown
            'begin bewerking
            Geel1.BorderStyle = Windows.Forms.BorderStyle.None
            Geel2.BorderStyle = Windows.Forms.BorderStyle.None
            Geel3.BorderStyle = Windows.Forms.BorderStyle.None
            Geel4.BorderStyle = Windows.Forms.BorderStyle.None
            Geel5.Visible = False
            Geel6.Visible = False
        ElseIf lbTel2.Text = "90" Then
            ' lbTel2 goes from 90 to 91 and lbSomE is filled, matching the lbTel1 step from 89 to
            ' 91.
            lbTel2.Text = "91"
            lbSomE.Text = "4"
            goed3a.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "91" Then
            ' The lbTel3 answers go to Tot10, Spl, Bij10 and SomE, not to the lb-prefixed labels
            ' that the lbTel1 and lbTel2 steps use.
            lbTel3.Text = "92"
            Tot10.Text = "4"
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "14" Then
            ' The 14 and 94 states are handled the same way. Each fills Spl and shows goed2a and
            ' goedx.
            lbTel3.Text = "15"
            Spl.Text = "4"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "94" Then
            lbTel3.Text = "95"
            Spl.Text = "4"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "15" Then
            ' The Bij10 steps (15 to 16 and 95 to 96) show goed1a without goedx.
            lbTel3.Text = "16"
            Bij10.Text = "4"
            goed1a.Visible = True
        ElseIf lbTel3.Text = "95" Then
            lbTel3.Text = "96"
            Bij10.Text = "4"
            goed1a.Visible = True
        ElseIf lbTel3.Text = "17" Then
            ' The counter jumps here, from 17 to 21, and in the next branch from 97 to 100.
            lbTel3.Text = "21"
            SomE.Text = "4"
            goed3a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "97" Then
            lbTel3.Text = "100"
            SomE.Text = "4"
            goed3a.Visible = True
            goedx.Visible = True

            'vraag 5a
        ElseIf lbTel4.Text = "2" And lTot10.Text = "?" Or lbTel4.Text = "12" And lTot10.Text = "?" Or lbTel4.Text = "22" And lTot10.Text = "?" Or lbTel4.Text = "32" And lTot10.Text = "?" Or lbTel4.Text = "42" And lTot10.Text = "?" Or lbTel4.Text = "52" And lTot10.Text = "?" Or lbTel4.Text = "62" And lTot10.Text = "?" Or lbTel4.Text = "72" And lTot10.Text = "?" Or lbTel4.Text = "82" And lTot10.Text = "?" Or lbTel4.Text = "92" And lTot10.Text = "?" Then
            fout1b.Visible = True
            lbRaad5.Visible = True
            lbRaad5.Text = "Ik doe bij tot 10 !"
            foutx.Visible = True

        ElseIf lbTel4.Text = "4" And lTiental2.Text = "?" Or lbTel4.Text = "14" And lTiental2.Text = "?" Or lbTel4.Text = "24" And lTiental2.Text = "?" Or lbTel4.Text = "34" And lTiental2.Text = "?" Or lbTel4.Text = "44" And lTiental2.Text = "?" Or lbTel4.Text = "54" And lTiental2.Text = "?" Or lbTel4.Text = "64" And lTiental2.Text = "?" Or lbTel4.Text = "74" And lTiental2.Text = "?" Or lbTel4.Text = "84" And lTiental2.Text = "?" Or lbTel4.Text = "94" And lTiental2.Text = "?" Then
            fout1b.Visible = True
            lbRaad5.Visible = True
            lbRaad5.Text = "Ga verder met  10 !"
            foutx.Visible = True

        ElseIf lbTel4.Text = "5" And lBij10.Text = "?" Then
            fout1b.Visible = True
            lbRaad5.Visible = True
            lbRaad5.Text = "5  is  3  en  ?"
            foutx.Visible = True
        ElseIf lbTel4.Text = "15" And lBij10.Text = "?" Then
            fout1b.Visible = True
            lbRaad5.Visible = True
            lbRaad5.Text = "6  is  1  en  ?"
            foutx.Visible = True
        ElseIf lbTel4.Text = "25" And lBij10.Text = "?" Then
            fout1b.Visible = True
            lbRaad5.Visible = True
            lbRaad5.Text = "4  is  2  en  ?"
            foutx.Visible = True
        ElseIf lbTel4.Text = "35" And lBij10.Text = "?" Then
            fout1b.Visible = True
            lbRaad5.Visible = True
            lbRaad5.Text = "6  is  3  en  ?"
            foutx.Visible = True
        ElseIf lbTel4.Text = "45" And lBij10.Text = "?" Then
            fout1b.Visible = True
            lbRaad5.Visible = True
            lbRaad5.Text = "5  is  2  en  ?"
            foutx.Visible = True
        ElseIf lbTel4.Text = "55" And lBij10.Text = "?" Then
            fout1b.Visible = True
            lbRaad5.Visible = True
            lbRaad5.Text = "9  is  2  en  ?"
            foutx.Visible = True
        ElseIf lbTel4.Text = "65" And lBij10.Text = "?" Then
            fout1b.Visible = True
            lbRaad5.Visible = True
            lbRaad5.Text = "3  is  1  en  ?"
            foutx.Visible = True
        ElseIf lbTel4.Text = "75" And lBij10.Text = "?" Then
            fout1b.Visible = True
            lbRaad5.Visible = True
            lbRaad5.Text = "4  is  3  en  ?"
            foutx.Visible = True
        ElseIf lbTel4.Text = "85" And lBij10.Text = "?" Then
            fout1b.Visible = True
            lbRaad5.Visible = True
            lbRaad5.Text = "6  is  5  en  ?"
            foutx.Visible = True

        ElseIf lbTel4.Text = "95" Then
            lbTel4.Text = "96"
            lBij10.Text = "4"
            goed1b.Visible = True
            goedx.Visible = True

            'vraag 5b

        ElseIf lbTel4.Text = "97" Then
            ' Question 5b: 97 becomes 98 and fills lSomE1, then 99 becomes 100 and fills lSomE2.
            lbTel4.Text = "98"
            lSomE1.Text = "4"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "99" Then
            lbTel4.Text = "100"
            lSomE2.Text = "4"
            goed3b.Visible = True
            goedx.Visible = True
            'vraag 6a
        ElseIf lbTel5.Text = "1" Then
            ' The first lbTel5 steps are 1 to 2 (lbStap2), 2 to 3 (lbStap4) and 4 to 5 (lbSom3). A
            ' click with lbTel5 at 3 matches none of them and falls through to the Else branch.
            lbTel5.Text = "2"
            lbStap2.Text = "4"
            goed1c.Visible = True
        ElseIf lbTel5.Text = "2" Then
            lbTel5.Text = "3"
            lbStap4.Text = "4"
            goed2c.Visible = True

        ElseIf lbTel5.Text = "4" Then
            ' Finishing a sum writes the answer both to lbSom3 and to one E label. Which E label
            ' depends on the counter: E1 for 4, E6 for 29, E22 for 109, E31 for 154 and E36 for
            ' 179.
            lbTel5.Text = "5"
            lbSom3.Text = "4"
            E1.Text = "4"
            goed3c.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "56" Then
            lbTel5.Text = "57"
            lbStap2.Text = "4"
            goed2c.Visible = True
        ElseIf lbTel5.Text = "116" Then
            lbTel5.Text = "117"
            lbStap2.Text = "4"
            goed2c.Visible = True
        ElseIf lbTel5.Text = "136" Then
            lbTel5.Text = "137"
            lbStap2.Text = "4"
            goed2c.Visible = True
        ElseIf lbTel5.Text = "191" Then
            lbTel5.Text = "192"
            lbStap2.Text = "4"
            goed1c.Visible = True

        ElseIf lbTel5.Text = "107" Then
            lbTel5.Text = "108"
            lbStap4.Text = "4"
            goed1c.Visible = True

        ElseIf lbTel5.Text = "152" Then
            lbTel5.Text = "153"
            lbStap4.Text = "4"
            goed2c.Visible = True

        ElseIf lbTel5.Text = "177" Then
            lbTel5.Text = "178"
            lbStap4.Text = "4"
            goed1c.Visible = True

        ElseIf lbTel5.Text = "27" Then
            lbTel5.Text = "28"
            lbStap4.Text = "4"
            goed1c.Visible = True

        ElseIf lbTel5.Text = "107" Then
            lbTel5.Text = "108"
            lbStap4.Text = "4"
            goed1c.Visible = True

        ElseIf lbTel5.Text = "152" Then
            lbTel5.Text = "153"
            lbStap4.Text = "4"
            goed2c.Visible = True

        ElseIf lbTel5.Text = "177" Then
            lbTel5.Text = "178"
            lbStap4.Text = "4"
            goed1c.Visible = True

        ElseIf lbTel5.Text = "29" Then
            lbTel5.Text = "30"
            lbSom3.Text = "4"
            E6.Text = "4"
            goed3c.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "109" Then
            lbTel5.Text = "110"
            lbSom3.Text = "4"
            E22.Text = "4"
            goed3c.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "154" Then
            lbTel5.Text = "155"
            lbSom3.Text = "4"
            E31.Text = "4"
            goed3c.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "179" Then
            lbTel5.Text = "180"
            lbSom3.Text = "4"
            E36.Text = "4"
            goed3c.Visible = True
            goedx.Visible = True


            'vraag 6b
        ElseIf lbTel6.Text = "1" Then
            ' Question 6b writes "14", not "4", to lbSom6 and to the Is label that belongs to the
            ' counter value. Example: at 22 the counter becomes 23 and Is22 gets "14".
            lbTel6.Text = "2"
            lbSom6.Text = "14"
            Is01.Text = "14"
            goed1c.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "6" Then
            lbTel6.Text = "7"
            lbSom6.Text = "14"
            Is6.Text = "14"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "22" Then
            lbTel6.Text = "23"
            lbSom6.Text = "14"
            Is22.Text = "14"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "31" Then
            lbTel6.Text = "32"
            lbSom6.Text = "14"
            Is31.Text = "14"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "36" Then
            lbTel6.Text = "37"
            lbSom6.Text = "14"
            Is36.Text = "14"
            goed2c.Visible = True
            goedx.Visible = True
        Else
            ' No counter or answer label changes here, so the counters match the snapshot and the
            ' sound check at the end does nothing.
            fout1a.Visible = True
            fout1b.Visible = True
            fout1c.Visible = True
            foutx.Visible = True

        End If

        ' This runs only when a counter moved on, so only after a right step, and only while aan
        ' is visible. Assigning URL makes the player load the file and, with its default
        ' autoStart, play it. The path is absolute.
        If aan.Visible = True AndAlso TellersStand() <> oudeTellers Then
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed2.wav"
        End If
    End Sub
End Class
