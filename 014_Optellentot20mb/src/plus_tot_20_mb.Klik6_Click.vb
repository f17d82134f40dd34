' Handles a click on the button for 6 in a step-by-step sum exercise. Six counter labels, lbTel1
' to lbTel6, hold the current step. One ElseIf chain checks them in order, and the first value
' that matches decides the result. A matching step moves its counter on, writes 6 (or 16) into the
' label for that step and shows marker controls. Some lbTel4 steps show a hint text instead, and a
' click that matches nothing shows the fout controls. TellersStand takes a snapshot of all six
' counters before and after the chain, and the sound plays only when the two differ, so hints and
' unmatched clicks stay silent.
Partial Public Class plus_tot_20_mb
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Only the first matching branch runs, so lbTel1 is tested before lbTel2 and so on. If two
    ''' counters both hold values this chain accepts, the later counter is never reached from this
    ''' click.
    ''' </summary>
    Private Sub Klik6_Click(sender As System.Object, e As System.EventArgs) Handles Klik6.Click
        ' This snapshot is taken before any branch can change a counter, and it is compared again
        ' after the chain to decide whether the sound plays.
        Dim oudeTellers As String = TellersStand()
        If lbTel1.Text = "21" Then
            ' An accepted pick moves the counter on by one, here from 21 to 22, so the next click
            ' is judged against the next step.
            lbTel1.Text = "22"
            lbTerm1.Text = "6"
            ' The number of Geel controls made visible differs by step: five here, six for lbTel1
            ' at 91, and nine for lbTel2 at 11.
            goed1a.Visible = True
            Geel1.Visible = True
            Geel2.Visible = True
            Geel3.Visible = True
            Geel4.Visible = True
            Geel5.Visible = True

        ElseIf lbTel1.Text = "91" Then
            lbTel1.Text = "92"
            lbTerm1.Text = "6"
            goed1a.Visible = True
            Geel1.Visible = True
            Geel2.Visible = True
            Geel3.Visible = True
            Geel4.Visible = True
            Geel5.Visible = True
            Geel6.Visible = True

        ElseIf lbTel1.Text = "42" Then
            lbTel1.Text = "43"
            lbTerm2.Text = "6"
            goed2a.Visible = True

        ElseIf lbTel1.Text = "92" Then
            lbTel1.Text = "93"
            lbTerm2.Text = "6"
            goed2a.Visible = True

        ElseIf lbTel1.Text = "16" Then
            lbTel1.Text = "17"
            lbSpl.Text = "6"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "36" Then
            lbTel1.Text = "37"
            lbSpl.Text = "6"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "17" Then
            lbTel1.Text = "18"
            lbBij10.Text = "6"
            ' Unlike the steps above, Geel2 is recoloured and loses its border rather than being
            ' shown, and Geel7 is hidden.
            goed1a.Visible = True
            Geel2.BackColor = Color.SandyBrown
            Geel2.BorderStyle = BorderStyle.None
            Geel7.Visible = False

        ElseIf lbTel1.Text = "37" Then
            lbTel1.Text = "38"
            lbBij10.Text = "6"
            goed1a.Visible = True
            Geel1.BackColor = Color.SandyBrown
            Geel2.BackColor = Color.SandyBrown
            Geel1.BorderStyle = BorderStyle.None
            Geel2.BorderStyle = BorderStyle.None
            Geel7.Visible = False
            Geel8.Visible = False

        ElseIf lbTel1.Text = "19" Then
            ' The counter jumps from 19 to 21, and this chain has no branch for 20. The same jump
            ' happens for 39 to 41, and in lbTel3 for 67 to 71.
            lbTel1.Text = "21"
            lbSomE.Text = "6"
            goed3a.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "39" Then
            lbTel1.Text = "41"
            lbSomE.Text = "6"
            goed3a.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "11" Then
            ' lbTel2 is consulted only when lbTel1 matched none of the values above.
            lbTel2.Text = "12"
            lbTerm1.Text = "6"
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

        ElseIf lbTel2.Text = "82" Then
            lbTel2.Text = "83"
            lbTerm2.Text = "6"
            goed2a.Visible = True

        ElseIf lbTel3.Text = "51" Then
            lbTel3.Text = "52"
            Tot10.Text = "6"
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "64" Then
            lbTel3.Text = "65"
            Spl.Text = "6"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "65" Then
            lbTel3.Text = "66"
            Bij10.Text = "6"
            goed1a.Visible = True

        ElseIf lbTel3.Text = "67" Then
            lbTel3.Text = "71"
            SomE.Text = "6"
            goed3a.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "2" And lTot10.Text = "?" Or lbTel4.Text = "12" And lTot10.Text = "?" Or lbTel4.Text = "22" And lTot10.Text = "?" Or lbTel4.Text = "32" And lTot10.Text = "?" Or lbTel4.Text = "42" And lTot10.Text = "?" Or lbTel4.Text = "52" And lTot10.Text = "?" Or _
             lbTel4.Text = "62" And lTot10.Text = "?" Or lbTel4.Text = "72" And lTot10.Text = "?" Or lbTel4.Text = "82" And lTot10.Text = "?" Or lbTel4.Text = "92" And lTot10.Text = "?" Then
            ' In VB, And binds tighter than Or, so the condition holds when lbTel4 is one of 2,
            ' 12, … 92 and lTot10 still shows "?". The hint branches leave every counter
            ' unchanged, so the step stays open and no sound plays.
            fout1b.Visible = True
            lbRaad5.Visible = True
            lbRaad5.Text = "Ik doe bij tot 10 !"
            foutx.Visible = True

        ElseIf lbTel4.Text = "4" And lTiental2.Text = "?" Or lbTel4.Text = "14" And lTiental2.Text = "?" Or lbTel4.Text = "24" And lTiental2.Text = "?" Or lbTel4.Text = "34" And lTiental2.Text = "?" Or lbTel4.Text = "44" And lTiental2.Text = "?" Or lbTel4.Text = "54" And lTiental2.Text = "?" Or _
            lbTel4.Text = "64" And lTiental2.Text = "?" Or lbTel4.Text = "74" And lTiental2.Text = "?" Or lbTel4.Text = "84" And lTiental2.Text = "?" Or lbTel4.Text = "94" And lTiental2.Text = "?" Then
            ' This follows the same pattern for lbTel4 values 4, 14, … 94, while lTiental2 still
            ' shows "?".
            fout1b.Visible = True
            lbRaad5.Visible = True
            lbRaad5.Text = "Ga verder met  10 !"
            foutx.Visible = True

        ElseIf lbTel4.Text = "5" And lBij10.Text = "?" Then
            ' Each lbTel4 value ending in 5 gets its own hint text, but only while lBij10 shows
            ' "?". With any other lBij10 text, the chain falls through to the lbTel5 and lbTel6
            ' tests.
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

        ElseIf lbTel4.Text = "95" And lBij10.Text = "?" Then
            fout1b.Visible = True
            lbRaad5.Visible = True
            lbRaad5.Text = "5  is  1  en  ?"
            foutx.Visible = True

        ElseIf lbTel5.Text = "12" Then
            ' The lbTel5 steps 12, 82 and 172 all fill lbStap4. The later steps 14, 84 and 174
            ' also write 6 into their own E label: E3, E17 or E35.
            lbTel5.Text = "13"
            lbStap4.Text = "6"
            goed2c.Visible = True

        ElseIf lbTel5.Text = "82" Then
            lbTel5.Text = "83"
            lbStap4.Text = "6"
            goed2c.Visible = True

        ElseIf lbTel5.Text = "172" Then
            lbTel5.Text = "173"
            lbStap4.Text = "6"
            goed2c.Visible = True

        ElseIf lbTel5.Text = "14" Then
            lbTel5.Text = "15"
            lbSom3.Text = "6"
            E3.Text = "6"
            goed3c.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "84" Then
            lbTel5.Text = "85"
            lbSom3.Text = "6"
            E17.Text = "6"
            goed3c.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "174" Then
            lbTel5.Text = "175"
            lbSom3.Text = "6"
            E35.Text = "6"
            goed3c.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "3" Then
            ' The lbTel6 branches write 16 instead of 6, into lbSom6 and into the Is label that
            ' matches the counter value.
            lbTel6.Text = "4"
            lbSom6.Text = "16"
            Is3.Text = "16"
            goed1c.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "17" Then
            lbTel6.Text = "18"
            lbSom6.Text = "16"
            Is17.Text = "16"
            goed1c.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "35" Then
            lbTel6.Text = "36"
            lbSom6.Text = "16"
            Is35.Text = "16"
            goed1c.Visible = True
            goedx.Visible = True

        Else
            ' This branch runs when no counter holds a value this button accepts. No counter
            ' changes, so the check below plays no sound.
            fout1a.Visible = True
            fout1b.Visible = True
            fout1c.Visible = True
            foutx.Visible = True
        End If

        ' Runs after every branch, but goed2.wav plays only when a counter moved on, so only on a
        ' right pick while aan is visible.
        If aan.Visible = True AndAlso TellersStand() <> oudeTellers Then
            ' For example, with lbTel1 at 21 the first field of the snapshot goes from 21 to 22,
            ' the two strings differ, and this line runs as long as aan is visible.
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed2.wav"
        End If

    End Sub

    Private Function TellersStand() As String
        ' The six counter texts are joined with "|" so that one string comparison catches a change
        ' in any counter. The separator stops neighbouring values from running together: counters
        ' 1 and 21 give "1|21" and counters 12 and 1 give "12|1", but without the separator both
        ' would read "121".
        Return lbTel1.Text & "|" & lbTel2.Text & "|" & lbTel3.Text & "|" & lbTel4.Text & "|" & lbTel5.Text & "|" & lbTel6.Text
    End Function

End Class
