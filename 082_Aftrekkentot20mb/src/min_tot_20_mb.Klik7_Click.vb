' Checks a click on the answer 7 against the step counters lbTel1 to lbTel7 and reacts with
' praise, a hint or an error. When a counter holds a listed value, 7 goes into the answer label
' for that step, its goed mark (and often goedx) is shown, and the counter moves to the value the
' next click expects. In series 5, a 7 that fits no step gives a hint in raadx while the field it
' belongs to still shows "?". Any other state shows every fout mark. Tellerstand is read before
' and after the chain, and the praise sound plays only when the two readings differ while aan is
' visible.
Partial Public Class min_tot_20_mb
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code"

#End Region


    ''' <summary>
    ''' Answer button for seven. lbTel1 to lbTel7 hold the step reached as text, and each branch
    ''' fills in 7 and moves its counter on. Because this is one If/ElseIf chain, a click advances
    ''' at most one step, and only in the first counter that matches, checked in order lbTel1 to
    ''' lbTel7.
    ''' </summary>
    Private Sub Klik7_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Klik7.Click
        ' This is read before any branch runs, so the closing check can compare the state after
        ' this click with the state before it. The hint and Else branches change no lbTel label,
        ' so they leave the counters as they were.
        Dim tellersVoor As String = Tellerstand()
        ' The comparisons are exact string matches, so a counter must hold these digits exactly,
        ' for example "9" and not "09" or " 9".
        If lbTel1.Text = "9" Then
            ' The counter goes from 9 to 11, not 10. Several branches jump like this (46 to 51, 6
            ' to 11, 38 to 40), so the next value a button expects must match the jump, not the
            ' old value plus one.
            lbTel1.Text = "11"
            ' In the lbTel1 section, verschil is marked with goed3a, while AE and tot10 are marked
            ' with goed2a.
            verschil.Text = "7"
            goed3a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "22" Then
            lbTel1.Text = "23"
            AE.Text = "7"
            goed2a.Visible = True
        ElseIf lbTel1.Text = "24" Then
            lbTel1.Text = "25"
            tot10.Text = "7"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "39" Then
            lbTel1.Text = "41"
            verschil.Text = "7"
            goed3a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "2" Then
            lbTel2.Text = "3"
            AE.Text = "7"
            goed2a.Visible = True
        ElseIf lbTel2.Text = "4" Then
            lbTel2.Text = "5"
            tot10.Text = "7"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "16" Then
            ' This is a chaining example. At 16, a 7 fills splits and sets 17. The lbTel2 = "17"
            ' branch then needs a second click on 7 to fill af10 and set 18.
            lbTel2.Text = "17"
            splits.Text = "7"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "17" Then
            lbTel2.Text = "18"
            af10.Text = "7"
            goed1a.Visible = True
        ElseIf lbTel2.Text = "19" Then
            ' 19 goes straight to 21, so no step 20 is reached this way. The next button must test
            ' lbTel2 for "21".
            lbTel2.Text = "21"
            somE.Text = "7"
            goed3a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "43" Then
            lbTel2.Text = "44"
            aftrekker.Text = "7"
            goed1a.Visible = True
        ElseIf lbTel2.Text = "83" Then
            lbTel2.Text = "84"
            aftrekker.Text = "7"
            goed1a.Visible = True
        ElseIf lbTel2.Text = "89" Then
            ' 89 becomes 91, which the next branch matches. The following 7 fills term1 and sets
            ' 92.
            lbTel2.Text = "91"
            verschil.Text = "7"
            goed3a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "91" Then
            lbTel2.Text = "92"
            term1.Text = "7"
            goed1a.Visible = True
        ElseIf lbTel2.Text = "52" Then
            lbTel2.Text = "53"
            aftrekker.Text = "7"
            goed2a.Visible = True
        ElseIf lbTel2.Text = "92" Then
            lbTel2.Text = "93"
            aftrekker.Text = "7"
            goed2a.Visible = True
        ElseIf lbTel3.Text = "23" Then
            lbTel3.Text = "24"
            aftrekker.Text = "7"
            goed1a.Visible = True
        ElseIf lbTel3.Text = "43" Then
            lbTel3.Text = "44"
            aftrekker.Text = "7"
            goed1a.Visible = True
        ElseIf lbTel3.Text = "87" Then
            ' This chains the same way as 16 to 17. 87 becomes 88, and only a second click on 7
            ' reaches the af10 branch below.
            lbTel3.Text = "88"
            splits.Text = "7"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "88" Then
            lbTel3.Text = "89"
            af10.Text = "7"
            goed2a.Visible = True
        ElseIf lbTel3.Text = "39" Then
            lbTel3.Text = "41"
            verschil.Text = "7"
            goed3a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "59" Then
            lbTel3.Text = "61"
            verschil.Text = "7"
            goed3a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "34" Then
            ' 34 becomes 35, which the next branch matches. Two clicks on 7 in a row fill
            ' splits1d2 and then splits1d3.
            lbTel4.Text = "35"
            splits1d2.Text = "7"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "35" Then
            lbTel4.Text = "36"
            splits1d3.Text = "7"
            goed1a.Visible = True
        ElseIf lbTel4.Text = "46" Then
            ' The step 46 to 51 skips 47 to 50. Any other step in that range is never reached
            ' through this button.
            lbTel4.Text = "51"
            verschil1d1.Text = "7"
            goed3a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "66" Then
            lbTel4.Text = "71"
            verschil1d1.Text = "7"
            goed3a.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "5" Then
            ' Trace: at 5, a 7 fills verschil1b and sets 6. A second 7 fills verschil2b and sets
            ' 11. At 11, a third 7 matches no right-answer branch and, while tot10b shows "?",
            ' lands in the first hint list below.
            lbTel5.Text = "6"
            verschil1b.Text = "7"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "6" Then
            lbTel5.Text = "11"
            verschil2b.Text = "7"
            goed3b.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "21" Then
            ' 21 is tested here, before the hint list, and that list leaves 21 out. So at 21 a 7
            ' fills tot10b instead of giving a hint.
            lbTel5.Text = "22"
            tot10b.Text = "7"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf (lbTel5.Text = "1" And tot10b.Text = "?") Or (lbTel5.Text = "11" And tot10b.Text = "?") Or (lbTel5.Text = "31" And tot10b.Text = "?") Or (lbTel5.Text = "41" And tot10b.Text = "?") Or (lbTel5.Text = "51" And tot10b.Text = "?") Or (lbTel5.Text = "61" And tot10b.Text = "?") Or (lbTel5.Text = "71" And tot10b.Text = "?") Or (lbTel5.Text = "81" And tot10b.Text = "?") Or (lbTel5.Text = "91" And tot10b.Text = "?") Then
            ' The hints change no counter and no answer field, so the learner stays on the same
            ' step and can try again. raadx carries the text, and fout1b and foutx mark the try as
            ' wrong.
            fout1b.Visible = True
            raadx.Text = "Ik doe af tot 10 !"
            foutx.Visible = True
        ElseIf (lbTel5.Text = "3" And tienTx.Text = "?") Or (lbTel5.Text = "13" And tienTx.Text = "?") Or (lbTel5.Text = "23" And tienTx.Text = "?") Or (lbTel5.Text = "33" And tienTx.Text = "?") Or (lbTel5.Text = "43" And tienTx.Text = "?") Or (lbTel5.Text = "53" And tienTx.Text = "?") Or (lbTel5.Text = "63" And tienTx.Text = "?") Or (lbTel5.Text = "73" And tienTx.Text = "?") Or (lbTel5.Text = "83" And tienTx.Text = "?") Or (lbTel5.Text = "93" And tienTx.Text = "?") Then
            fout1b.Visible = True
            raadx.Text = "Ga verder met  10 !"
            foutx.Visible = True
        ElseIf lbTel5.Text = "4" And af10b.Text = "?" Then
            ' Each hint also requires af10b to show "?". Once af10b holds a value, a 7 at 4, 14
            ' and so on falls past these tests into the lbTel6 and lbTel7 tests, and into the Else
            ' if none of those match.
            fout1b.Visible = True
            raadx.Text = "5  is  2  en  ?"
            foutx.Visible = True
        ElseIf lbTel5.Text = "14" And af10b.Text = "?" Then
            fout1b.Visible = True
            raadx.Text = "9  is  5  en  ?"
            foutx.Visible = True
        ElseIf lbTel5.Text = "24" And af10b.Text = "?" Then
            fout1b.Visible = True
            raadx.Text = "8  is  7  en  ?"
            foutx.Visible = True
        ElseIf lbTel5.Text = "34" And af10b.Text = "?" Then
            fout1b.Visible = True
            raadx.Text = "7  is  1  en  ?"
            foutx.Visible = True
        ElseIf lbTel5.Text = "44" And af10b.Text = "?" Then
            fout1b.Visible = True
            raadx.Text = "8  is  6  en  ?"
            foutx.Visible = True
        ElseIf lbTel5.Text = "54" And af10b.Text = "?" Then
            fout1b.Visible = True
            raadx.Text = "7  is  3  en  ?"
            foutx.Visible = True
        ElseIf lbTel5.Text = "64" And af10b.Text = "?" Then
            fout1b.Visible = True
            raadx.Text = "5  is  1  en  ?"
            foutx.Visible = True
        ElseIf lbTel5.Text = "74" And af10b.Text = "?" Then
            fout1b.Visible = True
            raadx.Text = "6  is  4  en  ?"
            foutx.Visible = True
        ElseIf lbTel5.Text = "84" And af10b.Text = "?" Then
            fout1b.Visible = True
            raadx.Text = "8  is  2  en  ?"
            foutx.Visible = True
        ElseIf lbTel5.Text = "94" And af10b.Text = "?" Then
            fout1b.Visible = True
            raadx.Text = "9  is  1  en  ?"
            foutx.Visible = True
        ElseIf lbTel6.Text = "141" Then
            ' In the lbTel6 section, stap1b is marked with goed1c and stap2b with goed2c. Both
            ' move the counter on by one.
            lbTel6.Text = "142"
            stap1b.Text = "7"
            goed1c.Visible = True
        ElseIf lbTel6.Text = "186" Then
            lbTel6.Text = "187"
            stap1b.Text = "7"
            goed1c.Visible = True
        ElseIf lbTel6.Text = "22" Then
            lbTel6.Text = "23"
            stap2b.Text = "7"
            goed2c.Visible = True
        ElseIf lbTel6.Text = "87" Then
            lbTel6.Text = "88"
            stap2b.Text = "7"
            goed2c.Visible = True
        ElseIf lbTel6.Text = "38" Then
            lbTel6.Text = "40"
            verschil2c.Text = "7"
            ' The lbTel7 = "8" branch below also writes v8, so the label gets its 7 whichever
            ' counter reaches it. Every verschil2c branch here moves the counter on by two, for
            ' example 38 to 40 and 163 to 165.
            v8.Text = "7"
            goed3c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "53" Then
            lbTel6.Text = "55"
            verschil2c.Text = "7"
            v11.Text = "7"
            goed3c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "73" Then
            lbTel6.Text = "75"
            verschil2c.Text = "7"
            v15.Text = "7"
            goed3c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "118" Then
            lbTel6.Text = "120"
            verschil2c.Text = "7"
            v24.Text = "7"
            goed3c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "163" Then
            lbTel6.Text = "165"
            verschil2c.Text = "7"
            v33.Text = "7"
            goed3c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "168" Then
            lbTel6.Text = "170"
            verschil2c.Text = "7"
            v34.Text = "7"
            goed3c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "173" Then
            lbTel6.Text = "175"
            verschil2c.Text = "7"
            v35.Text = "7"
            goed3c.Visible = True
            goedx.Visible = True

        ElseIf lbTel7.Text = "8" Then
            ' The lbTel7 branches move the counter on by one. Because 33, 34 and 35 follow each
            ' other, three clicks on 7 in a row fill v33, v34 and v35.
            lbTel7.Text = "9"
            verschil3d.Text = "7"
            v8.Text = "7"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "11" Then
            lbTel7.Text = "12"
            verschil3d.Text = "7"
            v11.Text = "7"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "15" Then
            lbTel7.Text = "16"
            verschil3d.Text = "7"
            v15.Text = "7"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "24" Then
            lbTel7.Text = "25"
            verschil3d.Text = "7"
            v24.Text = "7"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "33" Then
            lbTel7.Text = "34"
            verschil3d.Text = "7"
            v33.Text = "7"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "34" Then
            lbTel7.Text = "35"
            verschil3d.Text = "7"
            v34.Text = "7"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "35" Then
            lbTel7.Text = "36"
            verschil3d.Text = "7"
            v35.Text = "7"
            goed1c.Visible = True
            goedx.Visible = True
        Else
            ' This runs when no counter holds a listed value and no hint applies. Nothing in this
            ' handler hides a mark again, so marks shown on earlier clicks stay visible.
            fout1a.Visible = True
            fout1b.Visible = True
            fout1c.Visible = True
            foutx.Visible = True
        End If
        ' This runs only after a right answer, which moves a counter on, and only while aan is
        ' visible. The same file is set each time, and the path is absolute.
        If aan.Visible = True And Tellerstand() <> tellersVoor Then
            ' Setting URL loads this file into the player. The sound follows a right answer only,
            ' never a hint or an error.
            audio.URL = ("C:\Cyrono-cd\Geluiden\Media\goed3.wav")
        End If
    End Sub

End Class
