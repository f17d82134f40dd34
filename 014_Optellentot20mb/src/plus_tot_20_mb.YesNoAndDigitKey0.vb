' Handles three click events of an addition exercise form whose progress is kept as text in the
' counter labels lbTel1 to lbTel4, where the units digit is the step and the tens digit separates
' one exercise from another. The JA and NEEN buttons answer whether the two terms must swap places
' so that the larger one comes first. Each of these two handlers first shows feedback for the
' counter's current value, and then, only for a right answer, moves that counter one step on; the
' JA handler also rewrites the term labels and the red and yellow blocks. Klik0 runs one ElseIf
' chain over the four fields, moves at most one counter and shows a goed mark, a hint or the fout
' marks. It compares TellersStand before and after the chain so that a sound plays only when a
' counter changed.
Partial Public Class plus_tot_20_mb
    Inherits System.Windows.Forms.Form

    '  veld 2 met de JA of NEIN knoppen
    Private Sub btJa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btJa.Click
        ' Feedback comes first, while lbTel2 and lbTel4 still hold the value the click answered,
        ' and the blocks below then advance the counter. If the two blocks were swapped, this
        ' block would see the new value and show nothing. lbTel2 is tested before lbTel4, so a
        ' lbTel4 branch is reached only when lbTel2 holds none of the ten values tested in the
        ' first three branches.
        If (lbTel2.Text = "3" Or lbTel2.Text = "13" Or lbTel2.Text = "43" Or lbTel2.Text = "53" Or lbTel2.Text = "73" Or lbTel2.Text = "93") Then
            goed1x.Visible = True
            btJa.Visible = False
            btNee.Visible = False
            ' This is a right answer for these six exercises. Hiding both buttons stops the
            ' question from being answered twice, and the counter itself moves on in the block
            ' below.
            raad0.Text = "Met het grootste getal beginnen is slim."
        ElseIf (lbTel2.Text = "33" Or lbTel2.Text = "63") Then
            ' For 33 and 63, and for 23 and 83 below, JA is wrong. Only the hint text changes and
            ' the counter stays, so the pupil can still answer with NEEN.
            raad0.Text = "Verwisselen is niet nodig."
            raad0b.Text = "Klik op de NEEN-knop."
        ElseIf (lbTel2.Text = "23" Or lbTel2.Text = "83") Then
            raad0.Text = "Mis, het grootste getal staat al eerst."
            raad0b.Text = "Klik op de NEEN-knop."
        ElseIf (lbTel4.Text = "11" Or lbTel4.Text = "21" Or lbTel4.Text = "41" Or lbTel4.Text = "61" Or lbTel4.Text = "71" Or lbTel4.Text = "91") Then
            ' Unlike the field 2 right answer above, this branch also hides KlikX.
            KlikX.Visible = False
            goed1x.Visible = True
            btJa.Visible = False
            btNee.Visible = False
            raad0.Text = "Met het grootste getal beginnen is slim."
            raad0b.Text = "Hoeveel doe je eerst bij ?"
        ElseIf (lbTel4.Text = "1" Or lbTel4.Text = "31") Then
            ' These are the wrong JA answers in field 4. They show text only, and the field 4
            ' block below leaves their counters unchanged.
            raad0.Text = "Mis, het grootste getal staat al eerst."
            raad0b.Text = "Klik op de NEEN-knop."
        ElseIf (lbTel4.Text = "51" Or lbTel4.Text = "81") Then
            raad0.Text = "Van plaats wisselen is niet nodig."
            raad0b.Text = "Klik op de NEEN-knop."
        End If
        ' Only values with a right JA answer are advanced here. For example, lbTel2 = 3 becomes 4,
        ' Rood5 to Rood8 show in place of Geel5 to Geel8, and the terms become 8 and 4 with the
        ' larger first. The values 23, 33, 63 and 83 match nothing here and keep their value.
        If (lbTel2.Text = "3") Then
            lbTel2.Text = "4"
            Rood5.Visible = True
            Rood6.Visible = True
            Rood7.Visible = True
            Rood8.Visible = True
            Geel5.Visible = False
            Geel6.Visible = False
            Geel7.Visible = False
            Geel8.Visible = False
            ' In every branch of this block, the Rood and Geel pairs that are switched run from
            ' lbTerm2 + 1 up to lbTerm1: 5 to 8 for 8 and 4, and 3 to 9 for 9 and 2. Keep the two
            ' in step when a term changes.
            lbTerm1.Text = "8"
            lbTerm2.Text = "4"
        ElseIf (lbTel2.Text = "13") Then
            lbTel2.Text = "14"
            Rood7.Visible = True
            Rood8.Visible = True
            Rood9.Visible = True
            Geel7.Visible = False
            Geel8.Visible = False
            Geel9.Visible = False
            lbTerm1.Text = "9"
            lbTerm2.Text = "6"
        ElseIf (lbTel2.Text = "43") Then
            lbTel2.Text = "44"
            Rood5.Visible = True
            Rood6.Visible = True
            Rood7.Visible = True
            Rood8.Visible = True
            Rood9.Visible = True
            Geel5.Visible = False
            Geel6.Visible = False
            Geel7.Visible = False
            Geel8.Visible = False
            Geel9.Visible = False
            lbTerm1.Text = "9"
            lbTerm2.Text = "4"
        ElseIf (lbTel2.Text = "53") Then
            lbTel2.Text = "54"
            Rood4.Visible = True
            Rood5.Visible = True
            Rood6.Visible = True
            Rood7.Visible = True
            Rood8.Visible = True
            Geel4.Visible = False
            Geel5.Visible = False
            Geel6.Visible = False
            Geel7.Visible = False
            Geel8.Visible = False
            lbTerm1.Text = "8"
            lbTerm2.Text = "3"
        ElseIf (lbTel2.Text = "73") Then
            lbTel2.Text = "74"
            Rood3.Visible = True
            Rood4.Visible = True
            Rood5.Visible = True
            Rood6.Visible = True
            Rood7.Visible = True
            Rood8.Visible = True
            Rood9.Visible = True
            Geel3.Visible = False
            Geel4.Visible = False
            Geel5.Visible = False
            Geel6.Visible = False
            Geel7.Visible = False
            Geel8.Visible = False
            Geel9.Visible = False
            lbTerm1.Text = "9"
            lbTerm2.Text = "2"
        ElseIf (lbTel2.Text = "93") Then
            lbTel2.Text = "94"
            Rood5.Visible = True
            Rood6.Visible = True
            Rood7.Visible = True
            Geel5.Visible = False
            Geel6.Visible = False
            Geel7.Visible = False
            lbTerm1.Text = "7"
            lbTerm2.Text = "4"
        End If
        ' veld 4 met het grootste getal eerst
        If (lbTel4.Text = "11") Then
            lbTel4.Text = "12"
            lTerm1.Text = "9"
        ElseIf (lbTel4.Text = "21") Then
            lbTel4.Text = "22"
            lTerm1.Text = "8"
        ElseIf (lbTel4.Text = "41") Then
            lbTel4.Text = "42"
            lTerm1.Text = "8"
        ElseIf (lbTel4.Text = "61") Then
            lbTel4.Text = "62"
            lTerm1.Text = "9"
        ElseIf (lbTel4.Text = "71") Then
            lbTel4.Text = "72"
            lTerm1.Text = "7"
        ElseIf (lbTel4.Text = "91") Then
            lbTel4.Text = "92"
            lTerm1.Text = "9"
        End If
    End Sub

    Private Sub btNee_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btNee.Click
        ' This mirrors the JA handler: here 3, 13, 43, 53, 73 and 93 are the wrong answers and
        ' only get a hint, while 23, 33, 63 and 83 are right. As in btJa_Click, the feedback must
        ' run before the counters below are advanced.
        If (lbTel2.Text = "3" Or lbTel2.Text = "13" Or lbTel2.Text = "43" Or lbTel2.Text = "53" Or lbTel2.Text = "73" Or lbTel2.Text = "93") Then
            raad0.Text = "Met het grootste getal beginnen is slim."
            raad0b.Text = "Klik op de JA-knop."
        ElseIf (lbTel2.Text = "23" Or lbTel2.Text = "33" Or lbTel2.Text = "63" Or lbTel2.Text = "83") Then
            ' A right NEEN hides KlikX and both buttons so that no second answer can follow.
            goed1x.Visible = True
            KlikX.Visible = False
            btJa.Visible = False
            btNee.Visible = False
            raad0.Text = "Verwisselen is inderdaad niet nodig."
        ElseIf (lbTel4.Text = "11" Or lbTel4.Text = "21" Or lbTel4.Text = "41" Or lbTel4.Text = "61" Or lbTel4.Text = "71" Or lbTel4.Text = "91") Then
            raad0.Text = "We beginnen met het grootste getal."
            raad0b.Text = "Klik op de JA-knop."
        ElseIf (lbTel4.Text = "1" Or lbTel4.Text = "31" Or lbTel4.Text = "51" Or lbTel4.Text = "81") Then
            goed1x.Visible = True
            KlikX.Visible = False
            btJa.Visible = False
            btNee.Visible = False
            raad0.Text = "Verwisselen is inderdaad niet nodig."
            raad0b.Text = "Hoeveel doe je eerst bij ?"
        End If

        ' Only right NEEN answers advance, and no term labels or blocks change because the larger
        ' term already stands first. For example, 33 becomes 34, while 3 or 13 match nothing and
        ' stay at the question step.
        If (lbTel2.Text = "23") Then
            lbTel2.Text = "24"
        ElseIf (lbTel2.Text = "33") Then
            lbTel2.Text = "34"
        ElseIf (lbTel2.Text = "63") Then
            lbTel2.Text = "64"
        ElseIf (lbTel2.Text = "83") Then
            lbTel2.Text = "84"
        End If
        'Veld 4 met kindercijfer eerst geschreven
        If (lbTel4.Text = "1") Then
            lbTel4.Text = "2"
        ElseIf (lbTel4.Text = "31") Then
            lbTel4.Text = "32"
        ElseIf (lbTel4.Text = "51") Then
            lbTel4.Text = "52"
        ElseIf (lbTel4.Text = "81") Then
            lbTel4.Text = "82"
        End If
    End Sub

    ' Uitsclikken van de rode volgorde bij de 5 stappen
    Private Sub Klik0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik0.Click ' Veld 1
        ' This snapshot must be taken before any counter changes, because the sound test at the
        ' end compares the value now returned by TellersStand with this one.
        Dim oudeTellers As String = TellersStand()
        '  Veld 1 chronologische optelling
        If (lbTel1.Text = "5") Then
            lbTel1.Text = "6"
            ' goedx shows with every right step, next to the mark for the field that moved.
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf (lbTel1.Text = "15") Then
            lbTel1.Text = "16"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf (lbTel1.Text = "25") Then
            lbTel1.Text = "26"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf (lbTel1.Text = "35") Then
            lbTel1.Text = "36"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf (lbTel1.Text = "45") Then
            lbTel1.Text = "46"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf (lbTel1.Text = "55") Then
            lbTel1.Text = "56"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf (lbTel1.Text = "65") Then
            lbTel1.Text = "66"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf (lbTel1.Text = "75") Then
            lbTel1.Text = "76"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf (lbTel1.Text = "85") Then
            lbTel1.Text = "86"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf (lbTel1.Text = "95") Then
            lbTel1.Text = "96"
            goed1a.Visible = True
            goedx.Visible = True
            '  Veld 2 chronologische optelling
        ElseIf (lbTel2.Text = "6") Then
            lbTel2.Text = "7"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf (lbTel2.Text = "16") Then
            lbTel2.Text = "17"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf (lbTel2.Text = "26") Then
            lbTel2.Text = "27"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf (lbTel2.Text = "36") Then
            lbTel2.Text = "37"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf (lbTel2.Text = "46") Then
            lbTel2.Text = "47"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf (lbTel2.Text = "56") Then
            lbTel2.Text = "57"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf (lbTel2.Text = "66") Then
            lbTel2.Text = "67"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf (lbTel2.Text = "76") Then
            lbTel2.Text = "77"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf (lbTel2.Text = "86") Then
            lbTel2.Text = "87"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf (lbTel2.Text = "96") Then
            lbTel2.Text = "97"
            goed2a.Visible = True
            goedx.Visible = True
            '  Veld 3 chronologische optelling
        ElseIf (lbTel3.Text = "3") Then
            lbTel3.Text = "4"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf (lbTel3.Text = "13") Then
            lbTel3.Text = "14"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf (lbTel3.Text = "23") Then
            lbTel3.Text = "24"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf (lbTel3.Text = "33") Then
            lbTel3.Text = "34"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf (lbTel3.Text = "43") Then
            lbTel3.Text = "44"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf (lbTel3.Text = "53") Then
            lbTel3.Text = "54"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf (lbTel3.Text = "63") Then
            lbTel3.Text = "64"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf (lbTel3.Text = "73") Then
            lbTel3.Text = "74"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf (lbTel3.Text = "83") Then
            lbTel3.Text = "84"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf (lbTel3.Text = "93") Then
            lbTel3.Text = "94"
            goed1a.Visible = True
            goedx.Visible = True
            '  Kwam niet voor het eerste opgeteld getal bij 10 te tellen.
        ElseIf (lbTel4.Text = "2" And lTot10.Text = "?" Or _
                lbTel4.Text = "12" And lTot10.Text = "?" Or _
                lbTel4.Text = "22" And lTot10.Text = "?" Or _
                lbTel4.Text = "32" And lTot10.Text = "?" Or _
                lbTel4.Text = "42" And lTot10.Text = "?" Or _
                lbTel4.Text = "52" And lTot10.Text = "?" Or _
                lbTel4.Text = "62" And lTot10.Text = "?" Or _
                lbTel4.Text = "72" And lTot10.Text = "?" Or _
                lbTel4.Text = "82" And lTot10.Text = "?" Or _
                lbTel4.Text = "92" And lTot10.Text = "?") Then
            ' VB's And binds tighter than Or, so each line above is one pair: counter x2 together
            ' with lTot10 still "?". This branch only shows a hint and keeps the counter, so no
            ' sound plays. An x2 counter whose lTot10 no longer holds "?" matches nothing further
            ' down and ends in the Else.
            fout1b.Visible = True
            lbRaad5.Visible = True
            lbRaad5.Text = "Ik doe bij tot 10 !"
            foutx.Visible = True
            ' Kwam niet voor het optellen tot en met 10
        ElseIf (lbTel4.Text = "5" And lBij10.Text = "?") Then
            ' At step 5 with lBij10 still "?", a split hint is shown for each exercise. For
            ' example, counter 5 shows "5  is  3  en  ?" and stays at 5. Once lBij10 holds
            ' anything else, a click at step 5 falls to the Else.
            fout1b.Visible = True
            lbRaad5.Visible = True
            lbRaad5.Text = "5  is  3  en  ?"
            foutx.Visible = True
        ElseIf (lbTel4.Text = "15" And lBij10.Text = "?") Then
            fout1b.Visible = True
            lbRaad5.Visible = True
            lbRaad5.Text = "6  is  1  en  ?"
            foutx.Visible = True
        ElseIf (lbTel4.Text = "25" And lBij10.Text = "?") Then
            fout1b.Visible = True
            lbRaad5.Visible = True
            lbRaad5.Text = "4  is  2  en  ?"
            foutx.Visible = True
        ElseIf (lbTel4.Text = "35" And lBij10.Text = "?") Then
            fout1b.Visible = True
            lbRaad5.Visible = True
            lbRaad5.Text = "6  is  3  en  ?"
            foutx.Visible = True
        ElseIf (lbTel4.Text = "45" And lBij10.Text = "?") Then
            fout1b.Visible = True
            lbRaad5.Visible = True
            lbRaad5.Text = "5  is  2  en  ?"
            foutx.Visible = True
        ElseIf (lbTel4.Text = "55" And lBij10.Text = "?") Then
            fout1b.Visible = True
            lbRaad5.Visible = True
            lbRaad5.Text = "9  is  2  en  ?"
            foutx.Visible = True
        ElseIf (lbTel4.Text = "65" And lBij10.Text = "?") Then
            fout1b.Visible = True
            lbRaad5.Visible = True
            lbRaad5.Text = "3  is  1  en  ?"
            foutx.Visible = True
        ElseIf (lbTel4.Text = "75" And lBij10.Text = "?") Then
            fout1b.Visible = True
            lbRaad5.Visible = True
            lbRaad5.Text = "4  is  3  en  ?"
            foutx.Visible = True
        ElseIf (lbTel4.Text = "85" And lBij10.Text = "?") Then
            fout1b.Visible = True
            lbRaad5.Visible = True
            lbRaad5.Text = "6  is  5  en  ?"
            foutx.Visible = True
        ElseIf (lbTel4.Text = "95" And lBij10.Text = "?") Then
            fout1b.Visible = True
            lbRaad5.Visible = True
            lbRaad5.Text = "5  is  1  en  ?"
            foutx.Visible = True
        ElseIf (lbTel4.Text = "3") Then
            ' Steps 3 to 4 (goed1b) and 4 to 5 (goed2b) are plain advances with no label check.
            ' Although the x4 tests come after the x3 tests, a counter at 3 still moves only to 4
            ' on one click, because the chain stops at its first match.
            lbTel4.Text = "4"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf (lbTel4.Text = "13") Then
            lbTel4.Text = "14"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf (lbTel4.Text = "23") Then
            lbTel4.Text = "24"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf (lbTel4.Text = "33") Then
            lbTel4.Text = "34"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf (lbTel4.Text = "43") Then
            lbTel4.Text = "44"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf (lbTel4.Text = "53") Then
            lbTel4.Text = "54"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf (lbTel4.Text = "63") Then
            lbTel4.Text = "64"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf (lbTel4.Text = "73") Then
            lbTel4.Text = "74"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf (lbTel4.Text = "83") Then
            lbTel4.Text = "84"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf (lbTel4.Text = "93") Then
            lbTel4.Text = "94"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf (lbTel4.Text = "4") Then
            lbTel4.Text = "5"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf (lbTel4.Text = "14") Then
            lbTel4.Text = "15"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf (lbTel4.Text = "24") Then
            lbTel4.Text = "25"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf (lbTel4.Text = "34") Then
            lbTel4.Text = "35"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf (lbTel4.Text = "44") Then
            lbTel4.Text = "45"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf (lbTel4.Text = "54") Then
            lbTel4.Text = "55"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf (lbTel4.Text = "64") Then
            lbTel4.Text = "65"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf (lbTel4.Text = "74") Then
            lbTel4.Text = "75"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf (lbTel4.Text = "84") Then
            lbTel4.Text = "85"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf (lbTel4.Text = "94") Then
            lbTel4.Text = "95"
            goed2b.Visible = True
            goedx.Visible = True
        Else
            ' Any state not listed counts as a wrong click: all three fout marks and foutx show,
            ' no counter moves, and so the sound test below fails.
            fout1a.Visible = True
            fout1b.Visible = True
            fout1c.Visible = True
            foutx.Visible = True
        End If
        ' The same sound is set only after a click that moved a counter on (a right answer), as
        ' long as aan is visible.
        ' Hiding aan turns off the sound for this screen. The sound depends on this fixed absolute
        ' path.
        If aan.Visible And TellersStand() <> oudeTellers Then
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed2.wav"
        End If
    End Sub

End Class
