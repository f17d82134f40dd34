' Handles a click on Klik6 by matching the text in the counter labels lbTel1, lbTel2, lbTel4,
' lbTel5 and lbTel6 against a fixed list of states. On a match it writes "6" into the field that
' state expects, shows goed marks and moves that counter on. A few states show a hint instead and
' leave their counter as it is. No match shows all four fout marks. Klik5_Click runs the same kind
' of chain over the same counters and fields, so the value either handler leaves in a counter
' decides which branch either one takes next.
Partial Public Class plus_tot_20_zb
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each exercise step is kept as text in a counter label (lbTel1, lbTel2, lbTel4, lbTel5,
    ''' lbTel6). A click on 6 counts as right only when one of them holds the exact text tested
    ''' below. Branches are tried top to bottom and only the first match runs, so a matching lbTel1
    ''' value shadows every lbTel2 to lbTel6 case for that click.
    ''' </summary>
    Private Sub Klik6_Click(sender As Object, e As EventArgs) Handles Klik6.Click
        ' Only the Else branch sets this flag, and the sound test at the end reads it; Klik5_Click
        ' leaves its Else with Exit Sub instead.
        Dim isFout As Boolean = False

        If lbTel1.Text = "52" Then
            lbTel1.Text = "53"
            ' "52" becomes "53", and neither this handler nor Klik5_Click tests lbTel1 "53", so a
            ' second click of 6 does not match this branch again.
            termE1a1.Text = "6"
            goed2a.Visible = True
            paars1.Visible = True
            paars2.Visible = True
            paars3.Visible = True

        ElseIf lbTel1.Text = "54" Then
            lbTel1.Text = "55"
            term1b1.Text = "6"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "33" Then
            ' "33" moves to "34", and the "34" branch just below then turns the next click of 6
            ' into a hint; because of ElseIf, one click advances at most one step.
            lbTel1.Text = "34"
            term1a2.Text = "6"
            goed1a.Visible = True

        ElseIf lbTel1.Text = "34" Then
            ' Hint state: lbTel1 stays at "34", so each further click of 6 repeats this hint.
            ' isFout stays False, so the sound at the end still plays.
            goed2a.Visible = False
            raad4.Visible = False
            raad0.Text = "Dat kan ook, " & tbNaam.Text & " !"
            raad0b.Text = "Maar hier nemen we de eenheden bij de tien."

        ElseIf lbTel1.Text = "35" Then
            lbTel1.Text = "36"
            term1b2.Text = "6"
            goed1a.Visible = True

            ' Six cells, Geel7 down to Geel2, are shown and turned Magenta, one for each unit of
            ' the 6 just entered. The lbTel2 "36" branch repeats this block and differs only in
            ' showing goed2a instead of goed1a.
            Geel7.Visible = True
            Geel6.Visible = True
            Geel5.Visible = True
            Geel4.Visible = True
            Geel3.Visible = True
            Geel2.Visible = True

            Geel7.BackColor = Color.Magenta
            Geel6.BackColor = Color.Magenta
            Geel5.BackColor = Color.Magenta
            Geel4.BackColor = Color.Magenta
            Geel3.BackColor = Color.Magenta
            Geel2.BackColor = Color.Magenta

            ' paars1 to paars6 are hidden here, one more than the five that the lbTel1 "45" branch
            ' of Klik5_Click hides.
            paars1.Visible = False
            paars2.Visible = False
            paars3.Visible = False
            paars4.Visible = False
            paars5.Visible = False
            paars6.Visible = False
            goedx.Visible = True

        ElseIf lbTel2.Text = "53" Then
            lbTel2.Text = "54"
            termE1a1.Text = "6"
            goed1a.Visible = True

        ElseIf lbTel2.Text = "55" Then
            lbTel2.Text = "56"
            term1b1.Text = "6"
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "35" Then
            ' Like the lbTel1 "34" hint, this branch leaves lbTel2 at "35", so it repeats on every
            ' click of 6 until something else changes the counter.
            goed1a.Visible = False
            raad4.Visible = False
            raad0.Text = "Dat kan ook, " & tbNaam.Text & " !"
            raad0b.Text = "Maar hier nemen we de eenheden bij de tien."

        ElseIf lbTel2.Text = "33" Then
            ' "33" moves to "34", but no branch here tests lbTel2 "34", so another click of 6 in
            ' that state goes on to the later counters or to the Else.
            lbTel2.Text = "34"
            term1a2.Text = "6"
            goed1a.Visible = True

        ElseIf lbTel2.Text = "36" Then
            lbTel2.Text = "37"
            term1b2.Text = "6"
            goed2a.Visible = True

            Geel7.Visible = True
            Geel6.Visible = True
            Geel5.Visible = True
            Geel4.Visible = True
            Geel3.Visible = True
            Geel2.Visible = True

            Geel7.BackColor = Color.Magenta
            Geel6.BackColor = Color.Magenta
            Geel5.BackColor = Color.Magenta
            Geel4.BackColor = Color.Magenta
            Geel3.BackColor = Color.Magenta
            Geel2.BackColor = Color.Magenta

            paars1.Visible = False
            paars2.Visible = False
            paars3.Visible = False
            paars4.Visible = False
            paars5.Visible = False
            paars6.Visible = False
            goedx.Visible = True

        ElseIf lbTel4.Text = "2" Then
            lbTel4.Text = "3"
            termE2b1.Text = "6"
            goed2b.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "4" Then
            lbTel4.Text = "5"
            term2a1.Text = "6"
            goed2b.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "10-" Then
            ' The "-" suffix marks the state that is waiting for this digit. Writing plain "10"
            ' leaves a value that this branch does not test, so a repeated click of 6 does not
            ' refill termE2b2.
            lbTel4.Text = "10"
            termE2b2.Text = "6"
            goed2b.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "1" Then
            ' Starts the lbTel5 exercise. Besides filling term3a1, it hides btHier, raad0, btHier1
            ' and raad0b, shows the four hulp labels, and blanks every other term and sum field so
            ' later branches start from empty fields.
            lbTel5.Text = "2"
            term3a1.Text = "6"
            goed1c.Visible = True
            btHier.Visible = False
            raad0.Visible = False
            btHier1.Visible = False
            raad0b.Visible = False
            hulp1.Visible = True
            hulp2.Visible = True
            hulp3.Visible = True
            hulp4.Visible = True
            termT3a1.Text = ""
            termE3a1.Text = ""
            term3a2.Text = ""
            termT3a2.Text = ""
            termE3a2.Text = ""
            som3a1.Text = ""
            somT3a1.Text = ""
            somE3a1.Text = ""

        ElseIf lbTel5.Text = "2" And term3a1.Text = "1" Then
            lbTel5.Text = "3"
            term3a2.Text = "6"
            goed2c.Visible = True

        ElseIf lbTel5.Text = "6" Then
            lbTel5.Text = "7"
            termE3a2.Text = "6"
            goed2c.Visible = True

        ElseIf lbTel5.Text = "21" Then
            ' The first-term states "21", "31", "161", "191" and "331" each fill term3a1 and add
            ' one to the counter. The second-term branches below then also require a given digit
            ' in term3a1.
            lbTel5.Text = "22"
            term3a1.Text = "6"
            goed1c.Visible = True

        ElseIf lbTel5.Text = "31" Then
            lbTel5.Text = "32"
            term3a1.Text = "6"
            goed1c.Visible = True

        ElseIf lbTel5.Text = "161" Then
            lbTel5.Text = "162"
            term3a1.Text = "6"
            goed1c.Visible = True

        ElseIf lbTel5.Text = "191" Then
            lbTel5.Text = "192"
            term3a1.Text = "6"
            goed1c.Visible = True

        ElseIf lbTel5.Text = "331" Then
            lbTel5.Text = "332"
            term3a1.Text = "6"
            goed1c.Visible = True

        ElseIf lbTel5.Text = "22" And term3a1.Text = "2" Then
            lbTel5.Text = "23"
            term3a2.Text = "6"
            goed2c.Visible = True

        ElseIf lbTel5.Text = "32" And term3a1.Text = "2" Then
            lbTel5.Text = "33"
            term3a2.Text = "6"
            goed2c.Visible = True

        ElseIf lbTel5.Text = "162" And term3a1.Text = "2" Then
            lbTel5.Text = "163"
            term3a2.Text = "6"
            goed2c.Visible = True

        ElseIf lbTel5.Text = "192" And term3a1.Text = "3" Then
            lbTel5.Text = "193"
            term3a2.Text = "6"
            goed2c.Visible = True

        ElseIf lbTel5.Text = "332" And term3a1.Text = "3" Then
            lbTel5.Text = "333"
            term3a2.Text = "6"
            goed2c.Visible = True


        ElseIf lbTel5.Text = "63" Then
            ' Sum states come in pairs: "x3" writes som3a1 and adds one, and "x8" writes somE3a1
            ' and moves on. The pairs here are 63/68, 73/78, 93/98, 243/248, 253/258, 303/308 and
            ' 393/398.
            lbTel5.Text = "64"
            som3a1.Text = "6"
            goed1c.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "68" Then
            ' Advances by three, not one: "68" becomes "71", so the next value tested here is
            ' "71". The 78, 98, 248, 258, 308 and 398 steps make the same +3 jump.
            lbTel5.Text = "71"
            somE3a1.Text = "6"
            ' The lbTel6 "7-" branch writes the same "16" to v7, so either path fills it. The
            ' pairs are 68/7-, 78/8-, 98/10-, 248/25-, 258/26-, 308/31- and 398/40-.
            v7.Text = "16"
            goed3c.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "73" Then
            lbTel5.Text = "74"
            som3a1.Text = "6"
            goed1c.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "78" Then
            lbTel5.Text = "81"
            somE3a1.Text = "6"
            v8.Text = "16"
            goed3c.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "93" Then
            lbTel5.Text = "94"
            som3a1.Text = "6"
            goed1c.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "98" Then
            ' The jump is written as literal text, so "98" simply becomes the three-character
            ' "101". Matching is by exact string, never by number.
            lbTel5.Text = "101"
            somE3a1.Text = "6"
            v10.Text = "16"
            goed3c.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "243" Then
            lbTel5.Text = "244"
            som3a1.Text = "6"
            goed1c.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "248" Then
            lbTel5.Text = "251"
            somE3a1.Text = "6"
            v25.Text = "16"
            goed3c.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "253" Then
            lbTel5.Text = "254"
            som3a1.Text = "6"
            goed1c.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "258" Then
            lbTel5.Text = "261"
            somE3a1.Text = "6"
            v26.Text = "16"
            goed3c.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "303" Then
            lbTel5.Text = "304"
            som3a1.Text = "6"
            goed1c.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "308" Then
            lbTel5.Text = "311"
            somE3a1.Text = "6"
            v31.Text = "16"
            goed3c.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "393" Then
            lbTel5.Text = "394"
            som3a1.Text = "6"
            goed1c.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "398" Then
            lbTel5.Text = "401"
            somE3a1.Text = "6"
            v40.Text = "16"
            goed3c.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "25" Then
            ' The units states "25", "35" and "335" fill termE3a1 and add one. "166" and "196"
            ' below fill termE3a2 in the same way.
            lbTel5.Text = "26"
            termE3a1.Text = "6"
            goed1c.Visible = True

        ElseIf lbTel5.Text = "35" Then
            lbTel5.Text = "36"
            termE3a1.Text = "6"
            goed1c.Visible = True

        ElseIf lbTel5.Text = "335" Then
            lbTel5.Text = "336"
            termE3a1.Text = "6"
            goed1c.Visible = True

        ElseIf lbTel5.Text = "166" Then
            lbTel5.Text = "167"
            termE3a2.Text = "6"
            goed2c.Visible = True

        ElseIf lbTel5.Text = "196" Then
            lbTel5.Text = "197"
            termE3a2.Text = "6"
            goed2c.Visible = True

        ElseIf lbTel6.Text = "7-" Then
            ' Each lbTel6 state drops its "-" and adds one, for example "7-" to "8". No branch
            ' here tests the resulting plain value, so the same sum is not filled twice by this
            ' key.
            lbTel6.Text = "8"
            somE3b1.Text = "6"
            v7.Text = "16"
            goed2c.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "8-" Then
            lbTel6.Text = "9"
            somE3b1.Text = "6"
            v8.Text = "16"
            goed2c.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "10-" Then
            lbTel6.Text = "11"
            somE3b1.Text = "6"
            v10.Text = "16"
            goed2c.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "25-" Then
            lbTel6.Text = "26"
            somE3b1.Text = "6"
            v25.Text = "16"
            goed2c.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "26-" Then
            lbTel6.Text = "27"
            somE3b1.Text = "6"
            v26.Text = "16"
            goed2c.Visible = True
            goedx.Visible = True


        ElseIf lbTel6.Text = "31-" Then
            lbTel6.Text = "32"
            somE3b1.Text = "6"
            v31.Text = "16"
            goed2c.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "40-" Then
            lbTel6.Text = "41"
            somE3b1.Text = "6"
            v40.Text = "16"
            goed2c.Visible = True
            goedx.Visible = True

        Else
            ' A click that matches no state leaves every counter as it was. The flag then stops
            ' the sound below, and all four fout marks are shown at once, whichever exercise is
            ' active.
            isFout = True
            fout1a.Visible = True
            fout1b.Visible = True
            fout1c.Visible = True
            foutx.Visible = True
        End If

        ' Runs after every click that is not wrong. The visibility of aan is what switches sound on.
        ' The file path is absolute, so the sound depends on that folder existing on the machine.
        If aan.Visible = True And Not isFout Then
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed2.wav"
        End If
    End Sub

End Class
