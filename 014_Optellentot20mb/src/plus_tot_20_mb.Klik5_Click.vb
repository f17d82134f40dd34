' Responds to the Klik5 button by reading the step counters lbTel1 to lbTel6, which hold the
' current step as text, and deciding whether this click is the expected next input. One long
' If/ElseIf chain runs in a fixed order. An accepted step moves a counter forward, writes 5 (or
' 15) into that step's field and shows a goed marker. Some lbTel4 states are rejected with a hint
' in lbRaad5 and leave the counter unchanged. Any other state shows every fout marker. A
' TellersStand() snapshot taken before the chain is compared with a fresh call afterwards to
' decide whether the sound is set.
Partial Public Class plus_tot_20_mb
    Inherits System.Windows.Forms.Form

    Private Sub Klik5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik5.Click
        ' This snapshot must be taken before the If chain runs, because the final sound test
        ' compares it with a new TellersStand() call made after any counter has changed.
        Dim oudeTellers As String = TellersStand()

        ' Only the first matching test acts, so lbTel1 takes priority over lbTel2, lbTel2 over
        ' lbTel3, and so on. For example, with lbTel1 = "2" and lbTel2 = "22", only lbTel1 moves,
        ' to "3". Tests are exact string matches, so "02" or " 2" would not match.
        If lbTel1.Text = "2" Then

            ' Every accepting branch follows the same steps: advance its own counter, fill in the
            ' answer for that step, and show a goed marker. Some branches also show goedx.
            lbTel1.Text = "3"
            lbTerm2.Text = "5"

            goed2a.Visible = True


        ElseIf lbTel1.Text = "22" Then

            lbTel1.Text = "23"
            lbTerm2.Text = "5"

            goed2a.Visible = True


        ElseIf lbTel1.Text = "66" Then

            lbTel1.Text = "67"
            lbSpl.Text = "5"

            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "67" Then

            lbTel1.Text = "68"
            lbBij10.Text = "5"

            goed1a.Visible = True

            ' Flattens Geel1 and Geel2 to a borderless SandyBrown fill and hides Geel6 and Geel7.
            ' The lbTel2 "18" and "68" branches do the same to Geel1 through Geel5 but hide only
            ' Geel6, or Geel6 to Geel8.
            Geel1.BackColor = Color.SandyBrown
            Geel2.BackColor = Color.SandyBrown
            Geel1.BorderStyle = BorderStyle.None
            Geel2.BorderStyle = BorderStyle.None
            Geel6.Visible = False
            Geel7.Visible = False
        ElseIf lbTel1.Text = "69" Then

            ' The counter skips from 69 straight to 71. Likewise lbTel3 goes from "7" to "11" and
            ' lbTel4 from "19" to "21". In each case the next state this handler accepts is the
            ' jumped value, not the next integer.
            lbTel1.Text = "71"
            lbSomE.Text = "5"
            goed3a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "22" Then

            lbTel2.Text = "23"
            lbTerm2.Text = "5"
            goed2a.Visible = True
        ElseIf lbTel2.Text = "17" Then

            lbTel2.Text = "18"
            lbSpl.Text = "5"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "67" Then

            lbTel2.Text = "68"
            lbSpl.Text = "5"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "18" Then

            lbTel2.Text = "19"
            lbBij10.Text = "5"
            goed2a.Visible = True

            Geel1.BackColor = Color.SandyBrown
            Geel2.BackColor = Color.SandyBrown
            Geel3.BackColor = Color.SandyBrown
            Geel4.BackColor = Color.SandyBrown
            Geel5.BackColor = Color.SandyBrown

            Geel1.BorderStyle = BorderStyle.None
            Geel2.BorderStyle = BorderStyle.None
            Geel3.BorderStyle = BorderStyle.None
            Geel4.BorderStyle = BorderStyle.None
            Geel5.BorderStyle = BorderStyle.None

            Geel6.Visible = False

        ElseIf lbTel2.Text = "68" Then

            lbTel2.Text = "69"
            lbBij10.Text = "5"
            goed2a.Visible = True

            Geel1.BackColor = Color.SandyBrown
            Geel2.BackColor = Color.SandyBrown
            Geel3.BackColor = Color.SandyBrown
            Geel4.BackColor = Color.SandyBrown
            Geel5.BackColor = Color.SandyBrown

            Geel1.BorderStyle = BorderStyle.None
            Geel2.BorderStyle = BorderStyle.None
            Geel3.BorderStyle = BorderStyle.None
            Geel4.BorderStyle = BorderStyle.None
            Geel5.BorderStyle = BorderStyle.None

            Geel6.Visible = False
            Geel7.Visible = False
            Geel8.Visible = False

        ElseIf lbTel2.Text = "20" Then

            lbTel2.Text = "21"
            lbSomE.Text = "5"
            goed3a.Visible = True
            goedx.Visible = True


        ElseIf lbTel2.Text = "70" Then

            lbTel2.Text = "71"
            lbSomE.Text = "5"
            goed3a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "4" Then

            lbTel3.Text = "5"
            ' The lbTel3 branches write to Spl, Bij10, SomE and Tot10 rather than to the
            ' lb-prefixed labels that the lbTel1 and lbTel2 branches fill.
            Spl.Text = "5"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "5" Then

            lbTel3.Text = "6"
            Bij10.Text = "5"
            goed1a.Visible = True

        ElseIf lbTel3.Text = "7" Then

            lbTel3.Text = "11"
            SomE.Text = "5"
            goed3a.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "21" Then

            lbTel3.Text = "22"
            Tot10.Text = "5"
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "2" And lTot10.Text = "?" Or lbTel4.Text = "12" And lTot10.Text = "?" Or
              lbTel4.Text = "22" And lTot10.Text = "?" Or lbTel4.Text = "32" And lTot10.Text = "?" Or
              lbTel4.Text = "42" And lTot10.Text = "?" Or lbTel4.Text = "52" And lTot10.Text = "?" Or
              lbTel4.Text = "62" And lTot10.Text = "?" Or lbTel4.Text = "72" And lTot10.Text = "?" Or
              lbTel4.Text = "92" And lTot10.Text = "?" Then
            ' In VB, And binds tighter than Or, so each pair reads as (counter value And lTot10 =
            ' "?"). Plain And/Or evaluate every comparison, which only reads Text here. 82 is
            ' missing from the list, so lbTel4 = "82" falls past this test and is accepted by its
            ' own branch further down.
            fout1b.Visible = True

            lbRaad5.Visible = True
            lbRaad5.Text = "Ik doe bij tot 10 !"
            foutx.Visible = True

        ElseIf lbTel4.Text = "4" And lTiental2.Text = "?" Or lbTel4.Text = "14" And lTiental2.Text = "?" Or
              lbTel4.Text = "24" And lTiental2.Text = "?" Or lbTel4.Text = "34" And lTiental2.Text = "?" Or
              lbTel4.Text = "44" And lTiental2.Text = "?" Or lbTel4.Text = "54" And lTiental2.Text = "?" Or
              lbTel4.Text = "64" And lTiental2.Text = "?" Or lbTel4.Text = "74" And lTiental2.Text = "?" Or
              lbTel4.Text = "84" And lTiental2.Text = "?" Or lbTel4.Text = "94" And lTiental2.Text = "?" Then
            ' Covers every value ending in 4, from 4 to 94, while lTiental2 still shows "?". The
            ' click only shows a hint and a fout marker, and lbTel4 keeps its value, so the same
            ' step is still waiting.
            fout1b.Visible = True

            lbRaad5.Visible = True
            lbRaad5.Text = "Ga verder met  10 !"
            foutx.Visible = True

        ElseIf lbTel4.Text = "5" And lBij10.Text = "?" Then
            ' Each value ending in 5 has its own hint text while lBij10 is "?". "15" is not among
            ' them, so lbTel4 = "15" reaches the accepting branch below. Once lBij10 is no longer
            ' "?", these tests fail and evaluation moves on to the later counters.
            fout1b.Visible = True

            lbRaad5.Visible = True
            lbRaad5.Text = "5  is  3  en  ?"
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

        ElseIf lbTel4.Text = "82" Then

            lbTel4.Text = "83"
            lTot10.Text = "5"

            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "15" Then

            ' Reached only because "15" appears in none of the hint tests above. The same holds
            ' for "17" and "19", which follow.
            lbTel4.Text = "16"
            lBij10.Text = "5"

            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "17" Then

            lbTel4.Text = "18"
            lSomE1.Text = "5"

            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "19" Then

            lbTel4.Text = "21"
            lSomE2.Text = "5"

            goed3b.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "121" Then

            ' lbTel5 states come in runs. Stap states write 5 into lbStap2 or lbStap4. The closing
            ' states "39", "79", "114" and "159" each write 5 into lbSom3 and into exactly one of
            ' E8, E16, E23 or E32.
            lbTel5.Text = "122"
            lbStap2.Text = "5"

            goed1c.Visible = True
        ElseIf lbTel5.Text = "161" Then

            lbTel5.Text = "162"
            lbStap2.Text = "5"

            goed1c.Visible = True
        ElseIf lbTel5.Text = "37" Then

            lbTel5.Text = "38"
            lbStap4.Text = "5"

            goed1c.Visible = True
        ElseIf lbTel5.Text = "77" Then

            lbTel5.Text = "78"
            lbStap4.Text = "5"

            goed1c.Visible = True
        ElseIf lbTel5.Text = "112" Then

            lbTel5.Text = "113"
            lbStap4.Text = "5"

            goed2c.Visible = True
        ElseIf lbTel5.Text = "157" Then

            lbTel5.Text = "158"
            lbStap4.Text = "5"

            goed1c.Visible = True
        ElseIf lbTel5.Text = "39" Then

            lbTel5.Text = "40"
            lbSom3.Text = "5"
            ' E8 is tied to state 39 only. Each later closing state fills its own E label, so
            ' earlier ones keep their value.
            E8.Text = "5"
            goed3c.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "79" Then

            lbTel5.Text = "80"
            lbSom3.Text = "5"
            E16.Text = "5"
            goed3c.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "114" Then

            lbTel5.Text = "115"
            lbSom3.Text = "5"
            E23.Text = "5"
            goed3c.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "159" Then

            lbTel5.Text = "160"
            lbSom3.Text = "5"
            E32.Text = "5"

            goed3c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "8" Then

            ' These branches write "15" rather than "5", into lbSom6 and into one of Is8, Is16,
            ' Is23 or Is32, one label per state.
            lbTel6.Text = "9"
            lbSom6.Text = "15"
            Is8.Text = "15"

            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "16" Then

            lbTel6.Text = "17"
            lbSom6.Text = "15"
            Is16.Text = "15"

            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "23" Then

            lbTel6.Text = "24"
            lbSom6.Text = "15"
            Is23.Text = "15"

            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "32" Then

            lbTel6.Text = "33"
            lbSom6.Text = "15"
            Is32.Text = "15"

            goed2c.Visible = True
            goedx.Visible = True

        Else

            ' No counter was in an accepted or hinted state. Every fout marker is shown and no
            ' counter label is changed.
            fout1a.Visible = True
            fout1b.Visible = True
            fout1c.Visible = True
            foutx.Visible = True


        End If

        ' Sound plays only while the aan picture is visible. It runs only when a step counter
        ' advanced, so wrong answers stay silent, and the same file is assigned each time.
        If aan.Visible = True AndAlso TellersStand() <> oudeTellers Then

            audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed2.wav"

        End If

    End Sub
End Class
