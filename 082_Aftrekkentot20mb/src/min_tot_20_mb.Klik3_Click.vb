' Handles a click on the button that enters the digit 3 in an exercise form whose progress is kept
' as numeric text in the counter labels lbTel1 to lbTel7. The handler tests those labels in a
' fixed order and acts only on the first match. An expected step moves its counter on, writes "3"
' into the matching answer box and shows check marks. Certain lbTel5 states instead put a hint in
' raadx and show crosses, and any other state shows every cross. Tellerstand is read before and
' after the chain so that the success sound plays only when a counter actually changed.
Partial Public Class min_tot_20_mb
    Inherits System.Windows.Forms.Form

    Private Sub Klik3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Klik3.Click
        ' This snapshot is taken before any branch runs. Comparing it with a second Tellerstand
        ' call at the end is how the handler tells an advancing branch from a hint or error
        ' branch, since neither of those touches a counter.
        Dim tellersVoor As String = Tellerstand()
        ' Only the first true condition runs, so lbTel1 is checked before lbTel2, and so on. A
        ' value such as 37 that has a branch for both lbTel1 and lbTel3 is handled by lbTel1 when
        ' both labels hold it. The tests compare text, so "7" matches but "07" would not.
        If lbTel1.Text = "7" Then
            lbTel1.Text = "8"
            splits.Text = "3"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "8" Then
            ' This branch matches the value the 7 branch above leaves behind. From 7, one click
            ' fills splits and leaves 8, and another click of this button fills af10 and leaves 9.
            lbTel1.Text = "9"
            af10.Text = "3"
            goed2a.Visible = True
        ElseIf lbTel1.Text = "32" Then
            lbTel1.Text = "33"
            AE.Text = "3"
            goed2a.Visible = True
        ElseIf lbTel1.Text = "92" Then
            lbTel1.Text = "93"
            AE.Text = "3"
            goed2a.Visible = True
        ElseIf lbTel1.Text = "34" Then
            lbTel1.Text = "35"
            tot10.Text = "3"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "94" Then
            lbTel1.Text = "95"
            tot10.Text = "3"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "37" Then
            lbTel1.Text = "38"
            splits.Text = "3"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "38" Then
            lbTel1.Text = "39"
            af10.Text = "3"
            goed2a.Visible = True
        ElseIf lbTel2.Text = "42" Then
            lbTel2.Text = "43"
            AE.Text = "3"
            goed2a.Visible = True
        ElseIf lbTel2.Text = "44" Then
            lbTel2.Text = "45"
            tot10.Text = "3"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "87" Then
            lbTel2.Text = "88"
            splits.Text = "3"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "88" Then
            lbTel2.Text = "89"
            af10.Text = "3"
            goed2a.Visible = True
        ElseIf lbTel2.Text = "93" Then
            lbTel2.Text = "94"
            tot10.Text = "3"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "56" Then
            lbTel2.Text = "57"
            splits.Text = "3"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "57" Then
            lbTel2.Text = "58"
            af10.Text = "3"
            goed1a.Visible = True
        ElseIf lbTel2.Text = "59" Then
            ' The counter jumps from 59 to 61 and skips 60, and this step shows goed3a rather than
            ' goed1a or goed2a.
            lbTel2.Text = "61"
            somE.Text = "3"
            goed3a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "2" Then
            lbTel3.Text = "3"
            AE.Text = "3"
            goed2a.Visible = True
        ElseIf lbTel3.Text = "4" Then
            lbTel3.Text = "5"
            tot10.Text = "3"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "14" Then
            lbTel3.Text = "15"
            tot10.Text = "3"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "12" Then
            lbTel3.Text = "13"
            AE.Text = "3"
            goed2a.Visible = True
        ElseIf lbTel3.Text = "93" Then
            ' This is the only branch that fills aftrekker. lbTel2 also has a 93 branch, and
            ' because lbTel2 is tested first, that branch wins whenever lbTel2 holds 93 as well.
            lbTel3.Text = "94"
            aftrekker.Text = "3"
            goed1a.Visible = True
        ElseIf lbTel3.Text = "37" Then
            lbTel3.Text = "38"
            splits.Text = "3"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "38" Then
            lbTel3.Text = "39"
            af10.Text = "3"
            goed2a.Visible = True
        ElseIf lbTel3.Text = "57" Then
            lbTel3.Text = "58"
            splits.Text = "3"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "58" Then
            lbTel3.Text = "59"
            af10.Text = "3"
            goed2a.Visible = True
        ElseIf lbTel3.Text = "89" Then
            lbTel3.Text = "91"
            verschil.Text = "3"
            goed3a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "21" Then
            lbTel4.Text = "22"
            splits1d1.Text = "3"
            ' tien1d1 is set back to "?", the marker this handler tests in other branches to mean
            ' an answer box is still open. It is the only lbTel4 branch that resets a box.
            tien1d1.Text = "?"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "41" Then
            lbTel4.Text = "42"
            splits1d1.Text = "3"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "51" Then
            lbTel4.Text = "52"
            splits1d1.Text = "3"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "44" Then
            lbTel4.Text = "45"
            splits1d2.Text = "3"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "45" Then
            lbTel4.Text = "46"
            splits1d3.Text = "3"
            goed1a.Visible = True
        ElseIf lbTel4.Text = "64" Then
            lbTel4.Text = "65"
            splits1d2.Text = "3"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "65" Then
            lbTel4.Text = "66"
            splits1d3.Text = "3"
            goed1a.Visible = True
        ElseIf lbTel4.Text = "36" Then
            ' From 36 the counter jumps five places to 41. A further click of this button with
            ' lbTel4 at 41 would then take the 41 branch above, unless an earlier label matches
            ' first.
            lbTel4.Text = "41"
            verschil1d1.Text = "3"
            goed3a.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "4" Then
            ' These two lbTel5 steps advance whatever the answer boxes hold. They are tested
            ' before the hint branches, so lbTel5 at 4 or 51 never reaches the "?" checks below.
            lbTel5.Text = "5"
            af10b.Text = "3"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "51" Then
            lbTel5.Text = "52"
            tot10b.Text = "3"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "1" And tot10b.Text = "?" Or
               lbTel5.Text = "11" And tot10b.Text = "?" Or
               lbTel5.Text = "21" And tot10b.Text = "?" Or
               lbTel5.Text = "31" And tot10b.Text = "?" Or
               lbTel5.Text = "41" And tot10b.Text = "?" Or
               lbTel5.Text = "61" And tot10b.Text = "?" Or
               lbTel5.Text = "71" And tot10b.Text = "?" Or
               lbTel5.Text = "81" And tot10b.Text = "?" Or
               lbTel5.Text = "91" And tot10b.Text = "?" Then
            ' And binds tighter than Or, so each listed line pairs one counter value ending in 1
            ' with tot10b still being "?". For example, lbTel5 at 21 with tot10b at "?" lands
            ' here. 51 is absent from the list because the branch above advances it. No counter
            ' moves, so no sound follows.
            fout1b.Visible = True
            raadx.Text = "Ik doe af tot 10 !"
            foutx.Visible = True
        ElseIf lbTel5.Text = "3" And tienTx.Text = "?" Or
               lbTel5.Text = "13" And tienTx.Text = "?" Or
               lbTel5.Text = "23" And tienTx.Text = "?" Or
               lbTel5.Text = "33" And tienTx.Text = "?" Or
               lbTel5.Text = "43" And tienTx.Text = "?" Or
               lbTel5.Text = "53" And tienTx.Text = "?" Or
               lbTel5.Text = "63" And tienTx.Text = "?" Or
               lbTel5.Text = "73" And tienTx.Text = "?" Or
               lbTel5.Text = "83" And tienTx.Text = "?" Or
               lbTel5.Text = "93" And tienTx.Text = "?" Then
            ' This is the same pattern for values ending in 3 while tienTx is still "?". The hint
            ' replaces the raadx text and the counter stays put.
            fout1b.Visible = True
            raadx.Text = "Ga verder met  10 !"
            foutx.Visible = True
        ElseIf lbTel5.Text = "14" And af10b.Text = "?" Then
            ' Each value ending in 4, from 14 to 94, has its own fixed hint while af10b is still
            ' "?". The value 4 itself was advanced above. Once af10b holds an answer these
            ' branches stop matching, and the chain falls through to the lbTel6 and lbTel7 tests.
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
        ElseIf lbTel6.Text = "1" Then
            ' The lbTel6 steps form two groups: these six values fill stap1b with goed1c, and the
            ' seven from 37 onward fill stap2b with goed2c. From 36, one click fills stap1b and
            ' leaves 37, and another click fills stap2b and leaves 38.
            lbTel6.Text = "2"
            stap1b.Text = "3"
            goed1c.Visible = True
        ElseIf lbTel6.Text = "36" Then
            lbTel6.Text = "37"
            stap1b.Text = "3"
            goed1c.Visible = True
        ElseIf lbTel6.Text = "41" Then
            lbTel6.Text = "42"
            stap1b.Text = "3"
            goed1c.Visible = True
        ElseIf lbTel6.Text = "121" Then
            lbTel6.Text = "122"
            stap1b.Text = "3"
            goed1c.Visible = True
        ElseIf lbTel6.Text = "126" Then
            lbTel6.Text = "127"
            stap1b.Text = "3"
            goed1c.Visible = True
        ElseIf lbTel6.Text = "151" Then
            lbTel6.Text = "152"
            stap1b.Text = "3"
            goed1c.Visible = True
        ElseIf lbTel6.Text = "37" Then
            lbTel6.Text = "38"
            stap2b.Text = "3"
            goed2c.Visible = True
        ElseIf lbTel6.Text = "52" Then
            lbTel6.Text = "53"
            stap2b.Text = "3"
            goed2c.Visible = True
        ElseIf lbTel6.Text = "72" Then
            lbTel6.Text = "73"
            stap2b.Text = "3"
            goed2c.Visible = True
        ElseIf lbTel6.Text = "117" Then
            lbTel6.Text = "118"
            stap2b.Text = "3"
            goed2c.Visible = True
        ElseIf lbTel6.Text = "162" Then
            lbTel6.Text = "163"
            stap2b.Text = "3"
            goed2c.Visible = True
        ElseIf lbTel6.Text = "167" Then
            lbTel6.Text = "168"
            stap2b.Text = "3"
            goed2c.Visible = True
        ElseIf lbTel6.Text = "172" Then
            lbTel6.Text = "173"
            stap2b.Text = "3"
            goed2c.Visible = True
        ElseIf lbTel6.Text = "23" Then
            ' This step jumps by two and also writes v5, the same box the lbTel7 5 branch writes.
            ' The 88 branch below pairs with v18 and the lbTel7 18 branch in the same way.
            lbTel6.Text = "25"
            verschil2c.Text = "3"
            v5.Text = "3"
            goed3c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "88" Then
            lbTel6.Text = "90"
            verschil2c.Text = "3"
            v18.Text = "3"
            goed3c.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "5" Then
            ' lbTel7 is reached only when none of the earlier labels matched. Each of its branches
            ' writes "3" into verschil3d as well as into the v box.
            lbTel7.Text = "6"
            verschil3d.Text = "3"
            v5.Text = "3"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "18" Then
            lbTel7.Text = "19"
            verschil3d.Text = "3"
            v18.Text = "3"
            goed2c.Visible = True
            goedx.Visible = True
        Else
            ' This catch-all covers any state not listed, including empty label text. Every cross
            ' mark is shown and no counter or answer box changes, so the sound check below stays
            ' false.
            fout1a.Visible = True
            fout1b.Visible = True
            fout1c.Visible = True
            foutx.Visible = True
        End If
        ' This runs only after a right answer, which moves a counter on, and it always loads the
        ' same file. Visibility of the aan picture is the only audio-on switch. Nothing plays if
        ' the file is missing at this absolute path.
        If aan.Visible And Tellerstand() <> tellersVoor Then
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed3.wav"
        End If
    End Sub

End Class
