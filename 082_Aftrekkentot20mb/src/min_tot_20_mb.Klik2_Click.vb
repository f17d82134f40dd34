Partial Public Class min_tot_20_mb
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each lbTel label's Text acts as the step counter for one exercise row. The checks compare
    ''' exact strings, so "7" matches but "07" or " 7" does not. Only the first matching branch
    ''' runs, so one click moves one row by one step. Rows are checked in order from 1 to 7. A later
    ''' row only advances when no earlier row holds one of its listed values.
    ''' </summary>
    Private Sub Klik2_Click(sender As Object, e As EventArgs) Handles Klik2.Click
        Dim tellersVoor As String = Tellerstand()

        'Controles of opdrachten correct zijn 

        'Rij 1 cirkels 
        If lbTel1.Text = "12" Then 'ACH toevoegen lbTel11 en aangepast tot 10 (min van 10)
            ' Every answer filled in by this handler is the text "2", placed in the label for the
            ' current step.
            lbTel1.Text = "13"
            AE.Text = "2"
            goed2a.Visible = True
            'goed setting
        ElseIf lbTel1.Text = "14" Then 'aangepast al afgetrokken vanaf tot 10
            lbTel1.Text = "15"
            tot10.Text = "2"
            goed2a.Visible = True
            goedx.Visible = True
            'goed setting
        ElseIf lbTel1.Text = "17" Then 'aangepast splitsen
            ' This starts a two-click sequence. Here 17 becomes 18 and fills splits, then the "18"
            ' branch moves it to 19 and fills af10. The "27" and "47" branches work the same way.
            lbTel1.Text = "18"
            splits.Text = "2"
            goed1a.Visible = True
            goedx.Visible = True
            'goed setting
        ElseIf lbTel1.Text = "27" Then 'aangepast splitsen
            lbTel1.Text = "28"
            splits.Text = "2"
            goed1a.Visible = True
            goedx.Visible = True
            'goed setting
        ElseIf lbTel1.Text = "47" Then 'aangepast splitsen
            lbTel1.Text = "48"
            splits.Text = "2"
            goed1a.Visible = True
            goedx.Visible = True
            'goed setting
        ElseIf lbTel1.Text = "18" Then 'Al af vanaf tot 10
            lbTel1.Text = "19"
            af10.Text = "2"
            goed2a.Visible = True
            'goed setting
        ElseIf lbTel1.Text = "28" Then 'Al af vanaf tot 10
            lbTel1.Text = "29"
            af10.Text = "2"
            goed2a.Visible = True
            'goed setting

        ElseIf lbTel1.Text = "48" Then 'Al af vanaf tot 10
            lbTel1.Text = "49"
            af10.Text = "2"
            goed2a.Visible = True
            'goed setting
            'rij 2
        ElseIf lbTel2.Text = "62" Then 'ACH toevoegen lbTel11 en aangepast tot 10 (min van 10)
            lbTel2.Text = "63"
            AE.Text = "2"
            goed2a.Visible = True
            'goed setting
        ElseIf lbTel2.Text = "64" Then 'aangepast tot 10 ( splitsen van tien)
            lbTel2.Text = "65"
            tot10.Text = "2"
            goed2a.Visible = True
            goedx.Visible = True
            'goed setting
        ElseIf lbTel2.Text = "76" Then 'aangepast Splitsen
            lbTel2.Text = "77"
            splits.Text = "2"
            goed2a.Visible = True
            goedx.Visible = True
            'goed setting
        ElseIf lbTel2.Text = "77" Then 'Al af vanaf tot 10
            ' This branch runs on the click after "76" becomes "77", so the split is filled first
            ' and af10 second.
            lbTel2.Text = "78"
            af10.Text = "2"
            goed1a.Visible = True
            'goed setting
        ElseIf lbTel2.Text = "79" Then ' aangepast somE
            ' The counter jumps from 79 to 81, and no branch for lbTel2 tests "81". Row 2 stops
            ' matching from here, and later clicks fall through to rows 3 to 7.
            lbTel2.Text = "81"
            somE.Text = "2"
            goed3a.Visible = True
            goedx.Visible = True
            'goed setting
            'rij 3
        ElseIf lbTel3.Text = "7" Then 'aangepast Splitsen
            lbTel3.Text = "8"
            splits.Text = "2"
            goed1a.Visible = True
            goedx.Visible = True
            'goed setting
        ElseIf lbTel3.Text = "8" Then 'Al af vanaf tot 10
            lbTel3.Text = "9"
            af10.Text = "2"
            goed2a.Visible = True
            'goed setting'
        ElseIf lbTel3.Text = "82" Then 'ACH toevoegen lbTel11 en aangepast tot 10 (min van 10)
            lbTel3.Text = "83"
            AE.Text = "2"
            goed2a.Visible = True
            'goed setting
        ElseIf lbTel3.Text = "92" Then 'Ach toevoegen lblTel 11 en aangepast tot 10 (min van 10 )
            lbTel3.Text = "93"
            AE.Text = "2"
            goed2a.Visible = True
            'goed setting
        ElseIf lbTel3.Text = "84" Then 'aangepast tot 10 (splitsen van tien)
            lbTel3.Text = "85"
            tot10.Text = "2"
            goed2a.Visible = True
            goedx.Visible = True
            'goed setting
        ElseIf lbTel3.Text = "94" Then 'aangepast tot 10 (splitsen van tien)
            lbTel3.Text = "95"
            tot10.Text = "2"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "77" Then ' aangepast splitsen
            ' This is the same two-click pattern as row 1: 77 becomes 78 and fills splits, then 78
            ' becomes 79 and fills af10.
            lbTel3.Text = "78"
            splits.Text = "2"
            goed1a.Visible = True
            goedx.Visible = True
            'goed setting
        ElseIf lbTel3.Text = "78" Then 'Al af vanaf tot 10
            lbTel3.Text = "79"
            af10.Text = "2"
            goed2a.Visible = True
            'goed setting
            'rij 4
        ElseIf lbTel4.Text = "4" Then 'Splitsen
            ' Row 4 fills its three split parts across clicks. "4" fills splits1d2 and "5" fills
            ' splits1d3, while "31" and "71" fill splits1d1.
            lbTel4.Text = "5"
            splits1d2.Text = "2"
            goed2a.Visible = True
            goedx.Visible = True
            'goed setting
        ElseIf lbTel4.Text = "5" Then 'Splitsen
            lbTel4.Text = "6"
            splits1d3.Text = "2"
            goed1a.Visible = True
            'goed setting
        ElseIf lbTel4.Text = "31" Then 'Splitsen
            lbTel4.Text = "32"
            splits1d1.Text = "2"
            goed1a.Visible = True
            goedx.Visible = True
            'goed setting
        ElseIf lbTel4.Text = "71" Then
            lbTel4.Text = "72"
            splits1d1.Text = "2"
            goed1a.Visible = True
            goedx.Visible = True
            'goed setting
        ElseIf lbTel4.Text = "74" Then 'Splitsen
            lbTel4.Text = "75"
            splits1d2.Text = "2"
            goed2a.Visible = True
            goedx.Visible = True
            'goed setting
        ElseIf lbTel4.Text = "75" Then 'Splitsen
            lbTel4.Text = "76"
            splits1d3.Text = "2"
            goed1a.Visible = True
            'goed setting

            'rij5
        ElseIf lbTel5.Text = "1" Then 'tot 10 aftrekker maken (zon ventje)
            ' This branch sits before the row 5 hint checks, so the value "1" is always handled
            ' here as a correct step.
            lbTel5.Text = "2"
            tot10b.Text = "2"

            goed1b.Visible = True

            goedx.Visible = True
            'goed setting

        ElseIf lbTel5.Text = "81" Then 'tot 10 aftrekker maken (zon ventje)
            lbTel5.Text = "82"
            tot10b.Text = "2"

            goed1b.Visible = True

            goedx.Visible = True
            'goed setting

        ElseIf lbTel5.Text = "44" Then
            lbTel5.Text = "45"
            af10b.Text = "2"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "74" Then
            lbTel5.Text = "75"
            af10b.Text = "2"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "95" Then
            lbTel5.Text = "96"
            verschil1b.Text = "2"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "96" Then
            ' The counter jumps from 96 to 101, and no row 5 branch tests "101".
            lbTel5.Text = "101"
            verschil2b.Text = "2"
            goed3b.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "1" And tot10b.Text = "?" Or lbTel5.Text = "11" And tot10b.Text = "?" Or lbTel5.Text = "21" And tot10b.Text = "?" Or lbTel5.Text = "31" And tot10b.Text = "?" Or lbTel5.Text = "41" And tot10b.Text = "?" Or lbTel5.Text = "51" And tot10b.Text = "?" Or lbTel5.Text = "61" And tot10b.Text = "?" Or lbTel5.Text = "71" And tot10b.Text = "?" Or lbTel5.Text = "91" And tot10b.Text = "?" Then
            ' In the condition above, And binds tighter than Or. Each "value And label = "?"" pair
            ' is therefore its own alternative, and the row matches when any one pair holds. A
            ' hint branch leaves lbTel5 unchanged, so clicking again shows the same hint and
            ' cross.
            fout1b.Visible = True
            raadx.Text = "Ik doe af tot 10 !"
            foutx.Visible = True

        ElseIf lbTel5.Text = "3" And tienTx.Text = "?" Or lbTel5.Text = "13" And tienTx.Text = "?" Or lbTel5.Text = "23" And tienTx.Text = "?" Or lbTel5.Text = "33" And tienTx.Text = "?" Or lbTel5.Text = "43" And tienTx.Text = "?" Or lbTel5.Text = "53" And tienTx.Text = "?" Or lbTel5.Text = "63" And tienTx.Text = "?" Or lbTel5.Text = "73" And tienTx.Text = "?" Or lbTel5.Text = "83" And tienTx.Text = "?" Or lbTel5.Text = "93" And tienTx.Text = "?" Then
            fout1b.Visible = True
            raadx.Text = "Ga verder met  10 !"
            foutx.Visible = True

        ElseIf lbTel5.Text = "4" And af10b.Text = "?" Then
            ' Each hint asks for the other part of a split. For example, "5 is 2 and ?" expects 3,
            ' because 2 + 3 = 5. The branch only fires while af10b still shows "?".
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
        ElseIf lbTel5.Text = "54" And af10b.Text = "?" Then
            fout1b.Visible = True
            raadx.Text = "7  is  3  en  ?"
            foutx.Visible = True
        ElseIf lbTel5.Text = "64" And af10b.Text = "?" Then
            fout1b.Visible = True
            raadx.Text = "5  is  1  en  ?"
            foutx.Visible = True
        ElseIf lbTel5.Text = "84" And af10b.Text = "?" Then
            fout1b.Visible = True
            raadx.Text = "8  is  2  en  ?"
            foutx.Visible = True
        ElseIf lbTel5.Text = "94" And af10b.Text = "?" Then
            fout1b.Visible = True
            raadx.Text = "9  is  1  en  ?"
            foutx.Visible = True

            'rij6
        ElseIf lbTel6.Text = "26" Then 'aangepast verschil maken
            ' Row 6 works in pairs. The first value fills stap1b, and the next value fills stap2b,
            ' for example 26 to 27 and then 27 to 28. Values such as "12" or "122" go straight to
            ' the stap2b step.
            lbTel6.Text = "27"
            stap1b.Text = "2"
            goed1c.Visible = True
            'goed setting
        ElseIf lbTel6.Text = "31" Then 'aangepast verschil maken
            lbTel6.Text = "32"
            stap1b.Text = "2"
            goed1c.Visible = True
            'goed setting
        ElseIf lbTel6.Text = "51" Then 'aangepast verschil maken
            lbTel6.Text = "52"
            stap1b.Text = "2"
            goed1c.Visible = True
            'goed setting
        ElseIf lbTel6.Text = "56" Then 'aangepast verschil maken
            lbTel6.Text = "57"
            stap1b.Text = "2"
            goed1c.Visible = True
            'goed setting
        ElseIf lbTel6.Text = "66" Then 'aangepast verschil maken
            lbTel6.Text = "67"
            stap1b.Text = "2"
            goed1c.Visible = True
            'goed setting
        ElseIf lbTel6.Text = "86" Then 'aangepast verschil maken
            lbTel6.Text = "87"
            stap1b.Text = "2"
            goed1c.Visible = True
            'goed setting
        ElseIf lbTel6.Text = "96" Then 'aangepast verschil maken
            lbTel6.Text = "97"
            stap1b.Text = "2"
            goed1c.Visible = True
            'goed setting
        ElseIf lbTel6.Text = "196" Then 'aangepast verschil maken
            lbTel6.Text = "197"
            stap1b.Text = "2"
            goed1c.Visible = True
            'goed setting
        ElseIf lbTel6.Text = "12" Then 'aangepast verschil maken
            lbTel6.Text = "13"
            stap2b.Text = "2"
            goed2c.Visible = True
            'goed setting
        ElseIf lbTel6.Text = "17" Then 'aangepast verschil maken
            lbTel6.Text = "18"
            stap2b.Text = "2"
            goed2c.Visible = True
            'goed setting
        ElseIf lbTel6.Text = "27" Then 'aangepast verschil maken
            lbTel6.Text = "28"
            stap2b.Text = "2"
            goed2c.Visible = True
            'goed setting
        ElseIf lbTel6.Text = "62" Then 'aangepast verschil maken
            lbTel6.Text = "63"
            stap2b.Text = "2"
            goed2c.Visible = True
            'goed setting
        ElseIf lbTel6.Text = "122" Then 'aangepast verschil maken
            lbTel6.Text = "123"
            stap2b.Text = "2"
            goed2c.Visible = True
            'goed setting
        ElseIf lbTel6.Text = "142" Then 'aangepast verschil maken
            lbTel6.Text = "143"
            stap2b.Text = "2"
            goed2c.Visible = True
            'goed setting
        ElseIf lbTel6.Text = "157" Then 'aangepast verschil maken
            lbTel6.Text = "158"
            stap2b.Text = "2"
            goed2c.Visible = True
            'goed setting
        ElseIf lbTel6.Text = "192" Then 'aangepast verschil maken
            lbTel6.Text = "193"
            stap2b.Text = "2"
            goed2c.Visible = True
            'goed setting
        ElseIf lbTel6.Text = "8" Then 'aangepast tot 10 
            ' This step jumps from 8 to 10 and fills both verschil2c and v2.
            lbTel6.Text = "10"
            verschil2c.Text = "2"

            v2.Text = "2"
            goed3c.Visible = True
            goedx.Visible = True
            'goed setting
            'rij7
        ElseIf lbTel7.Text = "2" Then 'aangepast verschil maken
            ' Row 7 is reached only when row 6 holds none of its listed values. It also writes v2,
            ' the same label that row 6's last step fills.
            lbTel7.Text = "3"
            verschil3d.Text = "2"
            v2.Text = "2"
            goed2c.Visible = True
            goedx.Visible = True
            'goed setting
        Else
            'fout setting
            fout1a.Visible = True
            ' A click that matches no step shows all three row crosses plus foutx and leaves every
            ' counter as it was. A repeated wrong click changes nothing further.
            fout1b.Visible = True
            fout1c.Visible = True
            foutx.Visible = True

        End If
        ' The sound is set only after a right answer, which moves a counter on (the hint and Else
        ' branches move none), and only while the aan picture is visible.
        If aan.Visible = True And Tellerstand() <> tellersVoor Then
            ' This is a fixed absolute path to the same file for every right answer. With the
            ' player's default autoStart, assigning URL starts playback, so the sound also plays
            ' when the value is unchanged from the last click.
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed3.wav"
        End If
    End Sub
End Class
