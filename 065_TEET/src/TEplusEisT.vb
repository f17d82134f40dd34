' Runs a click-driven step checker on a form. Each button handler compares the text of the step
' counter labels lbTel1 to lbTel6 with fixed values at which that button is the expected click. On
' a match it writes the next number back into that counter and makes feedback controls visible.
' The counters are the only shared state: they are held as label text and compared as exact
' strings, so all handlers advance the same sequences and the click order decides which handler
' matches next. Checks run top to bottom and the first match exits, so at most one counter moves
' per click; with no match, fout controls and foutx appear and no counter changes.
Partial Public Class TEplusEisT
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shown only by Klik1, together with fout1a, fout1b and foutx, when none of its counter values
    ''' match; none of these handlers sets it back to hidden.
    ''' </summary>
    Friend WithEvents fout1c As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Receives "1" from Klik1 only when lbTel1 advances from 83 to 84, one click after een2 is
    ''' filled at 82.
    ''' </summary>
    Friend WithEvents een4 As System.Windows.Forms.Label
    ''' <summary>
    ''' Receives "1" from Klik1 each time lbTel1 advances from a value ending in 4 (4, 14 up to 84)
    ''' to the next number.
    ''' </summary>
    Friend WithEvents somtien2 As System.Windows.Forms.Label

    ''' <summary>
    ''' Accepts lbTel5 at 19 and lbTel6 at 36 and 37. Because lbTel5 is tested first, a click where
    ''' both counters hold a matching value moves only lbTel5.
    ''' </summary>
    Private Sub lb1_Click_1(sender As System.Object, e As System.EventArgs) Handles lb1.Click
        If lbTel5.Text = "19" Then
            lbTel5.Text = "20"
            goed1.Visible = True
            goedx.Visible = True
            Exit Sub
        End If
        ' The 36 and 37 tests form a chain: without the Exit Sub above, one click at 36 would fall
        ' into the 37 test and carry lbTel6 straight to 38, skipping a step and its feedback.
        If lbTel6.Text = "36" Then
            lbTel6.Text = "37"
            goed2.Visible = True
            goedx.Visible = True
            Exit Sub
        End If
        If lbTel6.Text = "37" Then
            lbTel6.Text = "38"
            goed1.Visible = True
            goedx.Visible = True
            Exit Sub
        End If
        ' Reached only when no test matched; the counters keep their values, so the same step can
        ' be retried with another button.
        fout1.Visible = True
        foutx.Visible = True
    End Sub

    ''' <summary>
    ''' Expected at lbTel5 2, 6 and 14 and at lbTel6 6, 7, 52, 56 and 58; each match moves that
    ''' counter up by one.
    ''' </summary>
    Private Sub lb2_Click_1(sender As System.Object, e As System.EventArgs) Handles lb2.Click
        If lbTel5.Text = "2" Then
            lbTel5.Text = "3"
            goed2.Visible = True
            goedx.Visible = True
            Exit Sub
        End If
        If lbTel5.Text = "6" Then
            lbTel5.Text = "7"
            goed2.Visible = True
            goedx.Visible = True
            Exit Sub
        End If
        If lbTel5.Text = "14" Then
            lbTel5.Text = "15"
            goed2.Visible = True
            goedx.Visible = True
            Exit Sub
        End If
        If lbTel6.Text = "6" Then
            lbTel6.Text = "7"
            goed2.Visible = True
            goedx.Visible = True
            Exit Sub
        End If
        ' Paired with the test above: two clicks starting at lbTel6 = "6" give 6 to 7 with goed2,
        ' then 7 to 8 with goed1, and step 8 then belongs to lb8.
        If lbTel6.Text = "7" Then
            lbTel6.Text = "8"
            goed1.Visible = True
            goedx.Visible = True
            Exit Sub
        End If
        If lbTel6.Text = "52" Then
            lbTel6.Text = "53"
            goed2.Visible = True
            goedx.Visible = True
            Exit Sub
        End If
        If lbTel6.Text = "56" Then
            lbTel6.Text = "57"
            goed2.Visible = True
            goedx.Visible = True
            Exit Sub
        End If
        ' Step 58 is the only one in this handler that shows goed3 rather than goed1 or goed2.
        If lbTel6.Text = "58" Then
            lbTel6.Text = "59"
            goed3.Visible = True
            goedx.Visible = True
            Exit Sub
        End If
        fout1.Visible = True
        foutx.Visible = True
    End Sub

    ''' <summary>
    ''' Covers nine steps across lbTel4, lbTel5 and lbTel6. With lbTel4 = "5" and lbTel5 = "1"
    ''' together, a first click moves only lbTel4 to 6, and a second click finds no lbTel4 match and
    ''' moves lbTel5 to 2.
    ''' </summary>
    Private Sub lb3_Click_1(sender As System.Object, e As System.EventArgs) Handles lb3.Click
        If lbTel4.Text = "5" Then
            lbTel4.Text = "6"
            goed1.Visible = True
            goedx.Visible = True
            Exit Sub
        End If
        If lbTel4.Text = "17" Then
            lbTel4.Text = "18"
            goed1.Visible = True
            goedx.Visible = True
            Exit Sub
        End If
        If lbTel5.Text = "1" Then
            lbTel5.Text = "2"
            goed1.Visible = True
            goedx.Visible = True
            Exit Sub
        End If
        If lbTel5.Text = "4" Then
            lbTel5.Text = "5"
            goed2.Visible = True
            goedx.Visible = True
            Exit Sub
        End If
        If lbTel5.Text = "12" Then
            lbTel5.Text = "13"
            goed2.Visible = True
            goedx.Visible = True
            Exit Sub
        End If
        ' After 17 goes to 18 here, the sequence continues in other handlers: lb6 moves 18 to 19,
        ' then lb1 moves 19 to 20.
        If lbTel5.Text = "17" Then
            lbTel5.Text = "18"
            goed1.Visible = True
            goedx.Visible = True
            Exit Sub
        End If
        ' Steps 26 and 27 are reached from lb7 (25 to 26), and step 28 goes back to lb7, which
        ' shows goed3.
        If lbTel6.Text = "26" Then
            lbTel6.Text = "27"
            goed2.Visible = True
            goedx.Visible = True
            Exit Sub
        End If
        If lbTel6.Text = "27" Then
            lbTel6.Text = "28"
            goed1.Visible = True
            goedx.Visible = True
            Exit Sub
        End If
        If lbTel6.Text = "45" Then
            lbTel6.Text = "46"
            goed1.Visible = True
            goedx.Visible = True
            Exit Sub
        End If
        fout1.Visible = True
        foutx.Visible = True
    End Sub

    ''' <summary>
    ''' Accepts lbTel5 at 10 and 13 and lbTel6 at 16, 17 and 47; the lbTel5 tests run first.
    ''' </summary>
    Private Sub lb4_Click_1(sender As System.Object, e As System.EventArgs) Handles lb4.Click
        If lbTel5.Text = "10" Then
            lbTel5.Text = "11"
            goed2.Visible = True
            goedx.Visible = True
            Exit Sub
        End If
        If lbTel5.Text = "13" Then
            lbTel5.Text = "14"
            goed1.Visible = True
            goedx.Visible = True
            Exit Sub
        End If
        ' Two consecutive steps: 16 to 17 shows goed2, then 17 to 18 shows goed1; lb6 then takes
        ' 18 to 19 with goed3.
        If lbTel6.Text = "16" Then
            lbTel6.Text = "17"
            goed2.Visible = True
            goedx.Visible = True
            Exit Sub
        End If
        If lbTel6.Text = "17" Then
            lbTel6.Text = "18"
            goed1.Visible = True
            goedx.Visible = True
            Exit Sub
        End If
        ' Step 47 is reached from lb7 (46 to 47), and step 48 is handed back to lb7.
        If lbTel6.Text = "47" Then
            lbTel6.Text = "48"
            goed1.Visible = True
            goedx.Visible = True
            Exit Sub
        End If
        fout1.Visible = True
        foutx.Visible = True
    End Sub

    ''' <summary>
    ''' Handles steps on all three lower counters, including two of the steps that show goed3
    ''' (lbTel4 at 20 and lbTel6 at 68).
    ''' </summary>
    Private Sub lb5_Click_1(sender As System.Object, e As System.EventArgs) Handles lb5.Click
        If lbTel4.Text = "4" Then
            lbTel4.Text = "5"
            goed2.Visible = True
            goedx.Visible = True
            Exit Sub
        End If
        ' Within the lbTel4 run, 17 to 18 is lb3's step, 18 to 19 is this one, lb10 takes 19 to
        ' 20, and 20 to 21 below returns here.
        If lbTel4.Text = "18" Then
            lbTel4.Text = "19"
            goed2.Visible = True
            goedx.Visible = True
            Exit Sub
        End If
        If lbTel4.Text = "20" Then
            lbTel4.Text = "21"
            goed3.Visible = True
            goedx.Visible = True
            Exit Sub
        End If
        If lbTel5.Text = "3" Then
            lbTel5.Text = "4"
            goed1.Visible = True
            goedx.Visible = True
            Exit Sub
        End If
        If lbTel5.Text = "5" Then
            lbTel5.Text = "6"
            goed1.Visible = True
            goedx.Visible = True
            Exit Sub
        End If
        If lbTel5.Text = "16" Then
            lbTel5.Text = "17"
            goed2.Visible = True
            goedx.Visible = True
            Exit Sub
        End If
        ' lbTel6 alternates between this handler and lb15 from 61 to 65: lb15 at 61, here at 62,
        ' lb15 at 63, here at 64 and 65.
        If lbTel6.Text = "62" Then
            lbTel6.Text = "63"
            goed2.Visible = True
            goedx.Visible = True
            Exit Sub
        End If
        If lbTel6.Text = "64" Then
            lbTel6.Text = "65"
            goed2.Visible = True
            goedx.Visible = True
            Exit Sub
        End If
        If lbTel6.Text = "65" Then
            lbTel6.Text = "66"
            goed1.Visible = True
            goedx.Visible = True
            Exit Sub
        End If
        ' After lb7 moves 66 to 67 and 67 to 68, this test takes 68 to 69 and shows goed3.
        If lbTel6.Text = "68" Then
            lbTel6.Text = "69"
            goed3.Visible = True
            goedx.Visible = True
            Exit Sub
        End If
        fout1.Visible = True
        foutx.Visible = True
    End Sub

    ''' <summary>
    ''' The lbTel4 = "1" test is also the first test in lb8, so either button advances lbTel4 from 1
    ''' to 2 with goed1.
    ''' </summary>
    Private Sub lb6_Click_1(sender As System.Object, e As System.EventArgs) Handles lb6.Click
        If lbTel4.Text = "1" Then
            lbTel4.Text = "2"
            goed1.Visible = True
            goedx.Visible = True
            Exit Sub
        End If
        If lbTel5.Text = "9" Then
            lbTel5.Text = "10"
            goed1.Visible = True
            goedx.Visible = True
            Exit Sub
        End If
        ' The comparison is an exact string match, so this branch fires only while lbTel5 reads
        ' the text "11-"; a label reading "11" does not match it.
        If lbTel5.Text = "11-" Then
            lbTel5.Text = "12"
            goed1.Visible = True
            goedx.Visible = True
            Exit Sub
        End If
        If lbTel5.Text = "18" Then
            lbTel5.Text = "19"
            goed2.Visible = True
            goedx.Visible = True
            Exit Sub
        End If
        ' Step 15 is reached from lb13 (14 to 15), and step 16 continues in lb4.
        If lbTel6.Text = "15" Then
            lbTel6.Text = "16"
            goed2.Visible = True
            goedx.Visible = True
            Exit Sub
        End If
        ' Moves 18 to 19 with goed3, the third feedback picture.
        If lbTel6.Text = "18" Then
            lbTel6.Text = "19"
            goed3.Visible = True
            goedx.Visible = True
            Exit Sub
        End If
        ' Steps 54 and 55 follow lb8's 53 to 54; step 56 continues in lb2.
        If lbTel6.Text = "54" Then
            lbTel6.Text = "55"
            goed2.Visible = True
            goedx.Visible = True
            Exit Sub
        End If
        If lbTel6.Text = "55" Then
            lbTel6.Text = "56"
            goed1.Visible = True
            goedx.Visible = True
            Exit Sub
        End If
        fout1.Visible = True
        foutx.Visible = True
    End Sub

    ''' <summary>
    ''' Accepts lbTel4 at 3 and 16, lbTel5 at 8 and 20, and lbTel6 at 25, 28, 46, 48, 66 and 67.
    ''' </summary>
    Private Sub lb7_Click_1(sender As System.Object, e As System.EventArgs) Handles lb7.Click
        If lbTel4.Text = "3" Then
            lbTel4.Text = "4"
            goed1.Visible = True
            goedx.Visible = True
            Exit Sub
        End If
        If lbTel4.Text = "16" Then
            lbTel4.Text = "17"
            goed2.Visible = True
            goedx.Visible = True
            Exit Sub
        End If
        If lbTel5.Text = "8" Then
            lbTel5.Text = "9"
            goed2.Visible = True
            goedx.Visible = True
            Exit Sub
        End If
        ' lbTel5 20 to 21 shows goed3; lb1 supplies the 19 to 20 step before it.
        If lbTel5.Text = "20" Then
            lbTel5.Text = "21"
            goed3.Visible = True
            goedx.Visible = True
            Exit Sub
        End If
        If lbTel6.Text = "25" Then
            lbTel6.Text = "26"
            goed1.Visible = True
            goedx.Visible = True
            Exit Sub
        End If
        If lbTel6.Text = "28" Then
            lbTel6.Text = "29"
            goed3.Visible = True
            goedx.Visible = True
            Exit Sub
        End If
        ' Steps 46 and 48 sit on either side of lb4's 47 to 48, so the sequence runs lb3 at 45,
        ' here at 46, lb4 at 47, here at 48.
        If lbTel6.Text = "46" Then
            lbTel6.Text = "47"
            goed2.Visible = True
            goedx.Visible = True
            Exit Sub
        End If
        If lbTel6.Text = "48" Then
            lbTel6.Text = "49"
            goed3.Visible = True
            goedx.Visible = True
            Exit Sub
        End If
        ' Consecutive steps: each click moves lbTel6 by one because of Exit Sub, first 66 to 67
        ' with goed2, then 67 to 68 with goed1.
        If lbTel6.Text = "66" Then
            lbTel6.Text = "67"
            goed2.Visible = True
            goedx.Visible = True
            Exit Sub
        End If
        If lbTel6.Text = "67" Then
            lbTel6.Text = "68"
            goed1.Visible = True
            goedx.Visible = True
            Exit Sub
        End If
        fout1.Visible = True
        foutx.Visible = True
    End Sub

    ''' <summary>
    ''' Shares the lbTel4 = "1" test with lb6; since both test it first, the result is the same
    ''' whichever button is clicked.
    ''' </summary>
    Private Sub lb8_Click_1(sender As System.Object, e As System.EventArgs) Handles lb8.Click
        If lbTel4.Text = "1" Then
            lbTel4.Text = "2"
            goed1.Visible = True
            goedx.Visible = True
            Exit Sub
        End If
        If lbTel4.Text = "10" Then
            lbTel4.Text = "11"
            goed2.Visible = True
            goedx.Visible = True
            Exit Sub
        End If
        If lbTel4.Text = "13" Then
            lbTel4.Text = "14"
            goed1.Visible = True
            goedx.Visible = True
            Exit Sub
        End If
        ' Trace of the lbTel5 run: this moves 7 to 8, lb7 moves 8 to 9, and lb6 moves 9 to 10.
        If lbTel5.Text = "7" Then
            lbTel5.Text = "8"
            goed1.Visible = True
            goedx.Visible = True
            Exit Sub
        End If
        ' Trace of the lbTel6 run: lb11 ends at 5, this moves 5 to 6, lb2 moves 6 to 7 and 7 to 8,
        ' and the test below takes 8 to 9 with goed3.
        If lbTel6.Text = "5" Then
            lbTel6.Text = "6"
            goed1.Visible = True
            goedx.Visible = True
            Exit Sub
        End If
        If lbTel6.Text = "8" Then
            lbTel6.Text = "9"
            goed3.Visible = True
            goedx.Visible = True
            Exit Sub
        End If
        If lbTel6.Text = "53" Then
            lbTel6.Text = "54"
            goed1.Visible = True
            goedx.Visible = True
            Exit Sub
        End If
        ' Step 57 follows lb2's 56 to 57, and step 58 is then lb2's goed3 step.
        If lbTel6.Text = "57" Then
            lbTel6.Text = "58"
            goed1.Visible = True
            goedx.Visible = True
            Exit Sub
        End If
        fout1.Visible = True
        foutx.Visible = True
    End Sub

    ''' <summary>
    ''' Accepts only three steps: lbTel5 at 15 and lbTel6 at 35 and 38.
    ''' </summary>
    Private Sub lb9_Click_1(sender As System.Object, e As System.EventArgs) Handles lb9.Click
        If lbTel5.Text = "15" Then
            lbTel5.Text = "16"
            goed1.Visible = True
            goedx.Visible = True
            Exit Sub
        End If
        ' Steps 35 and 38 bracket lb1's 36 and 37, so lbTel6 goes lb16 at 34, here at 35, lb1 at
        ' 36 and 37, here at 38.
        If lbTel6.Text = "35" Then
            lbTel6.Text = "36"
            goed1.Visible = True
            goedx.Visible = True
            Exit Sub
        End If
        If lbTel6.Text = "38" Then
            lbTel6.Text = "39"
            goed1.Visible = True
            goedx.Visible = True
            Exit Sub
        End If
        fout1.Visible = True
        foutx.Visible = True
    End Sub

    ''' <summary>
    ''' Accepts lbTel4 at 8, 14 and 19 and a run of four lbTel6 steps from 21 to 24.
    ''' </summary>
    Private Sub lb10_Click_1(sender As System.Object, e As System.EventArgs) Handles lb10.Click
        If lbTel4.Text = "8" Then
            lbTel4.Text = "9"
            goed2.Visible = True
            goedx.Visible = True
            Exit Sub
        End If
        If lbTel4.Text = "14" Then
            lbTel4.Text = "15"
            goed2.Visible = True
            goedx.Visible = True
            Exit Sub
        End If
        If lbTel4.Text = "19" Then
            lbTel4.Text = "20"
            goed1.Visible = True
            goedx.Visible = True
            Exit Sub
        End If
        ' Four consecutive steps (21, 22, 23, 24) that all belong to this button; each click
        ' advances one step and the feedback alternates goed1, goed2, goed1, goed2.
        If lbTel6.Text = "21" Then
            lbTel6.Text = "22"
            goed1.Visible = True
            goedx.Visible = True
            Exit Sub
        End If
        If lbTel6.Text = "22" Then
            lbTel6.Text = "23"
            goed2.Visible = True
            goedx.Visible = True
            Exit Sub
        End If
        If lbTel6.Text = "23" Then
            lbTel6.Text = "24"
            goed1.Visible = True
            goedx.Visible = True
            Exit Sub
        End If
        If lbTel6.Text = "24" Then
            lbTel6.Text = "25"
            goed2.Visible = True
            goedx.Visible = True
            Exit Sub
        End If
        fout1.Visible = True
        foutx.Visible = True
    End Sub

    ''' <summary>
    ''' Holds the first lbTel6 steps, 1 to 4, as a chain: four clicks take lbTel6 from 1 to 5,
    ''' alternating goed1 and goed2, and step 5 then belongs to lb8.
    ''' </summary>
    Private Sub lb11_Click_1(sender As System.Object, e As System.EventArgs) Handles lb11.Click
        If lbTel6.Text = "1" Then
            lbTel6.Text = "2"
            goed1.Visible = True
            goedx.Visible = True
            Exit Sub
        End If
        If lbTel6.Text = "2" Then
            lbTel6.Text = "3"
            goed2.Visible = True
            goedx.Visible = True
            Exit Sub
        End If
        If lbTel6.Text = "3" Then
            lbTel6.Text = "4"
            goed1.Visible = True
            goedx.Visible = True
            Exit Sub
        End If
        If lbTel6.Text = "4" Then
            lbTel6.Text = "5"
            goed2.Visible = True
            goedx.Visible = True
            Exit Sub
        End If
        fout1.Visible = True
        foutx.Visible = True
    End Sub

    ''' <summary>
    ''' Accepts lbTel4 at 2, 7 and the text "11-", and a chain of lbTel6 steps from 41 to 44.
    ''' </summary>
    Private Sub lb12_Click_1(sender As System.Object, e As System.EventArgs) Handles lb12.Click
        If lbTel4.Text = "2" Then
            lbTel4.Text = "3"
            goed2.Visible = True
            goedx.Visible = True
            Exit Sub
        End If
        If lbTel4.Text = "7" Then
            lbTel4.Text = "8"
            goed1.Visible = True
            goedx.Visible = True
            Exit Sub
        End If
        ' Matches only the exact text "11-"; lb8 writes "11" into lbTel4 when it moves 10 to 11,
        ' and "11" does not satisfy this test.
        If lbTel4.Text = "11-" Then
            lbTel4.Text = "12"
            goed1.Visible = True
            goedx.Visible = True
            Exit Sub
        End If
        ' Four consecutive steps owned by this button, ending with lbTel6 at 45, which lb3 then
        ' takes to 46.
        If lbTel6.Text = "41" Then
            lbTel6.Text = "42"
            goed1.Visible = True
            goedx.Visible = True
            Exit Sub
        End If
        If lbTel6.Text = "42" Then
            lbTel6.Text = "43"
            goed2.Visible = True
            goedx.Visible = True
            Exit Sub
        End If
        If lbTel6.Text = "43" Then
            lbTel6.Text = "44"
            goed1.Visible = True
            goedx.Visible = True
            Exit Sub
        End If
        If lbTel6.Text = "44" Then
            lbTel6.Text = "45"
            goed2.Visible = True
            goedx.Visible = True
            Exit Sub
        End If
        fout1.Visible = True
        foutx.Visible = True
    End Sub

    ''' <summary>
    ''' Holds the lbTel6 chain 11 to 14: four clicks take it from 11 to 15, alternating goed1 and
    ''' goed2, and lb6 continues at 15.
    ''' </summary>
    Private Sub lb13_Click_1(sender As System.Object, e As System.EventArgs) Handles lb13.Click
        If lbTel6.Text = "11" Then
            lbTel6.Text = "12"
            goed1.Visible = True
            goedx.Visible = True
            Exit Sub
        End If
        If lbTel6.Text = "12" Then
            lbTel6.Text = "13"
            goed2.Visible = True
            goedx.Visible = True
            Exit Sub
        End If
        If lbTel6.Text = "13" Then
            lbTel6.Text = "14"
            goed1.Visible = True
            goedx.Visible = True
            Exit Sub
        End If
        If lbTel6.Text = "14" Then
            lbTel6.Text = "15"
            goed2.Visible = True
            goedx.Visible = True
            Exit Sub
        End If
        fout1.Visible = True
        foutx.Visible = True
    End Sub

    ''' <summary>
    ''' Accepts lbTel4 at 6 and 12 and lbTel6 at 51; lb3 supplies lbTel4's 5 to 6 step just before.
    ''' </summary>
    Private Sub lb14_Click_1(sender As System.Object, e As System.EventArgs) Handles lb14.Click
        If lbTel4.Text = "6" Then
            lbTel4.Text = "7"
            goed1.Visible = True
            goedx.Visible = True
            Exit Sub
        End If
        If lbTel4.Text = "12" Then
            lbTel4.Text = "13"
            goed2.Visible = True
            goedx.Visible = True
            Exit Sub
        End If
        ' Moves lbTel6 51 to 52; step 52 belongs to lb2.
        If lbTel6.Text = "51" Then
            lbTel6.Text = "52"
            goed1.Visible = True
            goedx.Visible = True
            Exit Sub
        End If
        fout1.Visible = True
        foutx.Visible = True
    End Sub

    ''' <summary>
    ''' Only two lbTel6 steps, 61 and 63, interleaved with lb5's 62 and 64; both show goed1.
    ''' </summary>
    Private Sub lb15_Click_1(sender As System.Object, e As System.EventArgs) Handles lb15.Click
        If lbTel6.Text = "61" Then
            lbTel6.Text = "62"
            goed1.Visible = True
            goedx.Visible = True
            Exit Sub
        End If
        If lbTel6.Text = "63" Then
            lbTel6.Text = "64"
            goed1.Visible = True
            goedx.Visible = True
            Exit Sub
        End If
        fout1.Visible = True
        foutx.Visible = True
    End Sub

    ''' <summary>
    ''' Accepts lbTel4 at 9 and 15 and the lbTel6 chain 31 to 34.
    ''' </summary>
    Private Sub lb16_Click_1(sender As System.Object, e As System.EventArgs) Handles lb16.Click
        If lbTel4.Text = "9" Then
            lbTel4.Text = "10"
            goed1.Visible = True
            goedx.Visible = True
            Exit Sub
        End If
        ' lbTel4 trace through several buttons: lb10 moves 14 to 15, this moves 15 to 16, then lb7
        ' (16), lb3 (17), lb5 (18), lb10 (19), and lb5 ends with 20 to 21 and goed3.
        If lbTel4.Text = "15" Then
            lbTel4.Text = "16"
            goed1.Visible = True
            goedx.Visible = True
            Exit Sub
        End If
        ' Four consecutive steps, 31 to 34, alternating goed1 and goed2; lb9 takes over at 35.
        If lbTel6.Text = "31" Then
            lbTel6.Text = "32"
            goed1.Visible = True
            goedx.Visible = True
            Exit Sub
        End If
        If lbTel6.Text = "32" Then
            lbTel6.Text = "33"
            goed2.Visible = True
            goedx.Visible = True
            Exit Sub
        End If
        If lbTel6.Text = "33" Then
            lbTel6.Text = "34"
            goed1.Visible = True
            goedx.Visible = True
            Exit Sub
        End If
        If lbTel6.Text = "34" Then
            lbTel6.Text = "35"
            goed2.Visible = True
            goedx.Visible = True
            Exit Sub
        End If
        fout1.Visible = True
        foutx.Visible = True
    End Sub

    ''' <summary>
    ''' Tests lbTel1, then lbTel2, then lbTel3 and stops at the first match. Besides advancing that
    ''' counter, each match writes "1" into one result label and shows an a- or b-suffixed goed
    ''' control with goedx. If no test matches, three fout pictures and foutx are shown.
    ''' </summary>
    Private Sub Klik1_Click(sender As System.Object, e As System.EventArgs) Handles Klik1.Click
        If lbTel1.Text = "4" Then
            lbTel1.Text = "5"
            somtien2.Text = "1"
            goed2a.Visible = True
            goedx.Visible = True
            Exit Sub
        End If
        ' Every lbTel1 value ending in 4, from 4 to 84, gets the same result: the counter moves to
        ' the value ending in 5, somtien2 becomes "1", and goed2a shows.
        If lbTel1.Text = "14" Then
            lbTel1.Text = "15"
            somtien2.Text = "1"
            goed2a.Visible = True
            goedx.Visible = True
            Exit Sub
        End If
        If lbTel1.Text = "24" Then
            lbTel1.Text = "25"
            somtien2.Text = "1"
            goed2a.Visible = True
            goedx.Visible = True
            Exit Sub
        End If
        If lbTel1.Text = "34" Then
            lbTel1.Text = "35"
            somtien2.Text = "1"
            goed2a.Visible = True
            goedx.Visible = True
            Exit Sub
        End If
        If lbTel1.Text = "44" Then
            lbTel1.Text = "45"
            somtien2.Text = "1"
            goed2a.Visible = True
            goedx.Visible = True
            Exit Sub
        End If
        If lbTel1.Text = "54" Then
            lbTel1.Text = "55"
            somtien2.Text = "1"
            goed2a.Visible = True
            goedx.Visible = True
            Exit Sub
        End If
        If lbTel1.Text = "64" Then
            lbTel1.Text = "65"
            somtien2.Text = "1"
            goed2a.Visible = True
            goedx.Visible = True
            Exit Sub
        End If
        If lbTel1.Text = "74" Then
            lbTel1.Text = "75"
            somtien2.Text = "1"
            goed2a.Visible = True
            goedx.Visible = True
            Exit Sub
        End If
        If lbTel1.Text = "84" Then
            lbTel1.Text = "85"
            somtien2.Text = "1"
            goed2a.Visible = True
            goedx.Visible = True
            Exit Sub
        End If
        ' Steps 41 and 71 fill een1 and show goed1a instead; at the next step, lbTel2 at 42 or 72,
        ' Klik1 fills een1 again and shows goed2a.
        If lbTel1.Text = "41" Then
            lbTel1.Text = "42"
            een1.Text = "1"
            goed1a.Visible = True
            goedx.Visible = True
            Exit Sub
        End If
        If lbTel1.Text = "71" Then
            lbTel1.Text = "72"
            een1.Text = "1"
            goed1a.Visible = True
            goedx.Visible = True
            Exit Sub
        End If
        ' Klik1 owns three lbTel1 steps in a row: at 82 it fills een2 and moves to 83, at 83 it
        ' fills een4 and moves to 84, and at 84 the earlier ends-in-4 test moves it to 85. The 84
        ' test comes before these but cannot fire early, because the counter reads 82 or 83 here.
        If lbTel1.Text = "82" Then
            lbTel1.Text = "83"
            een2.Text = "1"
            goed2a.Visible = True
            goedx.Visible = True
            Exit Sub
        End If
        If lbTel1.Text = "83" Then
            lbTel1.Text = "84"
            een4.Text = "1"
            goed1a.Visible = True
            goedx.Visible = True
            Exit Sub
        End If
        ' lbTel2 is tested only if no lbTel1 value matched, so a click where lbTel1 = "4" and
        ' lbTel2 = "42" moves only lbTel1.
        If lbTel2.Text = "42" Then
            lbTel2.Text = "43"
            een1.Text = "1"
            goed2a.Visible = True
            goedx.Visible = True
            Exit Sub
        End If
        If lbTel2.Text = "72" Then
            lbTel2.Text = "73"
            een1.Text = "1"
            goed2a.Visible = True
            goedx.Visible = True
            Exit Sub
        End If
        ' lbTel2 83 to 84 fills een2 and shows goed1a, reversing the goed2a shown at lbTel1 82.
        If lbTel2.Text = "83" Then
            lbTel2.Text = "84"
            een2.Text = "1"
            goed1a.Visible = True
            goedx.Visible = True
            Exit Sub
        End If
        ' Every lbTel3 value ending in 2, from 2 to 82, moves to the value ending in 3, sets somT1
        ' to "1" and shows goed2b.
        If lbTel3.Text = "2" Then
            lbTel3.Text = "3"
            somT1.Text = "1"
            goed2b.Visible = True
            goedx.Visible = True
            Exit Sub
        End If
        If lbTel3.Text = "12" Then
            lbTel3.Text = "13"
            somT1.Text = "1"
            goed2b.Visible = True
            goedx.Visible = True
            Exit Sub
        End If
        If lbTel3.Text = "22" Then
            lbTel3.Text = "23"
            somT1.Text = "1"
            goed2b.Visible = True
            goedx.Visible = True
            Exit Sub
        End If
        If lbTel3.Text = "32" Then
            lbTel3.Text = "33"
            somT1.Text = "1"
            goed2b.Visible = True
            goedx.Visible = True
            Exit Sub
        End If
        If lbTel3.Text = "42" Then
            lbTel3.Text = "43"
            somT1.Text = "1"
            goed2b.Visible = True
            goedx.Visible = True
            Exit Sub
        End If
        If lbTel3.Text = "52" Then
            lbTel3.Text = "53"
            somT1.Text = "1"
            goed2b.Visible = True
            goedx.Visible = True
            Exit Sub
        End If
        If lbTel3.Text = "62" Then
            lbTel3.Text = "63"
            somT1.Text = "1"
            goed2b.Visible = True
            goedx.Visible = True
            Exit Sub
        End If
        If lbTel3.Text = "72" Then
            lbTel3.Text = "73"
            somT1.Text = "1"
            goed2b.Visible = True
            goedx.Visible = True
            Exit Sub
        End If
        If lbTel3.Text = "82" Then
            lbTel3.Text = "83"
            somT1.Text = "1"
            goed2b.Visible = True
            goedx.Visible = True
            Exit Sub
        End If
        ' The only step that moves a counter by more than one: lbTel3 jumps from 48 to 51, fills
        ' E4 and shows goed3b.
        If lbTel3.Text = "48" Then
            lbTel3.Text = "51"
            E4.Text = "1"
            goed3b.Visible = True
            goedx.Visible = True
            Exit Sub
        End If

        ' Unlike the lb handlers, a miss here shows three pictures, fout1a, fout1b and fout1c,
        ' alongside foutx; no counter or result label changes.
        fout1a.Visible = True
        fout1b.Visible = True
        fout1c.Visible = True
        foutx.Visible = True
    End Sub

End Class
