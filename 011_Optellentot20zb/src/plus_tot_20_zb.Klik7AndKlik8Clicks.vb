' Handles presses of the 7 and 8 answer buttons on the plus_tot_20_zb form by checking the pressed
' digit against the current exercise step. Each step is kept as text in one of the labels lbTel1
' to lbTel6. Each handler walks one If/ElseIf chain over these counters, from lbTel1 to lbTel6.
' The first matching value decides the outcome: the digit goes into an answer label, the counter
' moves to its next step, and goed* labels are shown. A press that matches nothing shows fout1a,
' fout1b, fout1c and foutx and leaves the handler. Every other path ends at the audio step, which
' depends on whether aan is visible.
Imports System.Drawing.Color
Imports System.Data.SqlServerCe

Partial Public Class plus_tot_20_zb
    Inherits System.Windows.Forms.Form

    'aanklikken van de "7"
    Private Sub Klik7_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Klik7.Click

        ' The counters are compared as exact text, so "012" or "12 " matches nothing. Because
        ' lbTel1 is tested first, a matching lbTel1 value wins over whatever lbTel2 to lbTel6
        ' hold. Reordering the ElseIf blocks would change which part of the sum a press of 7
        ' answers.
        If lbTel1.Text = "12" Then

            ' Each accepting branch changes its counter, here from 12 to 13. This means a second
            ' press of 7 at the same place no longer matches this branch and falls through to the
            ' later tests.
            lbTel1.Text = "13"
            termE1a1.Text = "7"
            goed2a.Visible = True
            ' paars1 and paars2 are made visible here. The lbTel1 step 25 branch below hides them
            ' again, together with paars3 to paars7.
            paars1.Visible = True
            paars2.Visible = True

        ElseIf lbTel1.Text = "14" Then

            lbTel1.Text = "15"
            term1b1.Text = "7"
            goed2a.Visible = True
            goedx.Visible = True


        ElseIf lbTel1.Text = "23" Then

            lbTel1.Text = "24"
            term1a2.Text = "7"
            goed1a.Visible = True

        ElseIf lbTel1.Text = "24" Then

            ' At step 24 a 7 counts as an alternative, not an error. The counter stays at 24,
            ' goed2a and raad4 are hidden, and raad0 greets the name typed in tbNaam. No Exit Sub
            ' follows, so this path still reaches the audio step. A 7 at step 23 moves lbTel1 to
            ' 24, so a second 7 lands here.
            goed2a.Visible = False
            raad4.Visible = False

            raad0.Text = "Dat kan ook, " & tbNaam.Text & " !"
            raad0b.Text = "Maar hier nemen we de eenheden bij de tien."

        ElseIf lbTel1.Text = "25" Then
            lbTel1.Text = "26"
            term1b2.Text = "7"
            goed1a.Visible = True
            ' Shows the seven labels Geel3 to Geel9 and colours them Magenta. It also hides the
            ' seven labels paars1 to paars7, swapping one group of seven for the other.
            Geel9.Visible = True : Geel8.Visible = True : Geel7.Visible = True : Geel6.Visible = True
            Geel5.Visible = True : Geel4.Visible = True : Geel3.Visible = True
            Geel9.BackColor = Magenta : Geel8.BackColor = Magenta : Geel7.BackColor = Magenta : Geel6.BackColor = Magenta
            Geel5.BackColor = Magenta : Geel4.BackColor = Magenta : Geel3.BackColor = Magenta
            paars1.Visible = False : paars2.Visible = False : paars3.Visible = False : paars4.Visible = False
            paars5.Visible = False : paars6.Visible = False : paars7.Visible = False

            goedx.Visible = True

        ElseIf lbTel1.Text = "36" Then
            lbTel1.Text = "37"
            som1b.Text = "7"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "38" Then
            ' The counter jumps by three, from 38 to 41, once somE1a1 is filled. The same jump
            ' appears at 68 to 71 below, and in the 8 handler at 8 to 11 and 98 to 101.
            lbTel1.Text = "41"
            somE1a1.Text = "7"
            goed3a.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "66" Then
            lbTel1.Text = "67"
            som1b.Text = "7"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "68" Then
            lbTel1.Text = "71"
            somE1a1.Text = "7"
            goed3a.Visible = True
            goedx.Visible = True

            'eerste hele getal (getal van 2 cijfers)
        ElseIf lbTel2.Text = "11" Then
            lbTel2.Text = "12"
            term1a2.Text = "7"
            ' This is the lbTel2 version of the lbTel1 step 12 branch: the same two paars labels
            ' are shown, but with goed1a instead of goed2a.
            goed1a.Visible = True
            paars1.Visible = True
            paars2.Visible = True

        ElseIf lbTel2.Text = "15" Then

            ' Shows the same alternative-answer message as lbTel1 step 24, but hides goed1a
            ' instead of goed2a. The counter is left at 15.
            goed1a.Visible = False
            raad4.Visible = False

            raad0.Text = "Dat kan ook, " & tbNaam.Text & " !"
            raad0b.Text = "Maar hier nemen we de eenheden bij de tien."

        ElseIf lbTel2.Text = "16" Then
            lbTel2.Text = "17"
            term1b2.Text = "7"
            goed2a.Visible = True
            ' Makes the same Geel swap as lbTel1 step 25, but only paars1 to paars5 are hidden.
            ' paars6 and paars7 keep whatever visibility they already had.
            Geel9.Visible = True : Geel8.Visible = True : Geel7.Visible = True : Geel6.Visible = True
            Geel5.Visible = True : Geel4.Visible = True : Geel5.Visible = True : Geel4.Visible = True
            Geel3.Visible = True
            Geel9.BackColor = Magenta : Geel8.BackColor = Magenta : Geel7.BackColor = Magenta : Geel6.BackColor = Magenta
            Geel5.BackColor = Magenta : Geel4.BackColor = Magenta : Geel3.BackColor = Magenta
            paars1.Visible = False : paars2.Visible = False : paars3.Visible = False : paars4.Visible = False
            paars5.Visible = False
            goedx.Visible = True

        ElseIf lbTel2.Text = "23" Then
            lbTel2.Text = "24"
            termE1a1.Text = "7"
            goed1a.Visible = True

        ElseIf lbTel2.Text = "25" Then
            lbTel2.Text = "26"
            term1b1.Text = "7"
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "37" Then
            lbTel2.Text = "38"
            som1b.Text = "7"
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "39" Then
            ' Jumps from 39 to 41 after filling somE1a1. This matches lbTel1's 38 to 41 step, but
            ' starts one value higher.
            lbTel2.Text = "41"
            somE1a1.Text = "7"
            goed3a.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "67" Then
            lbTel2.Text = "68"
            som1b.Text = "7"
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "69" Then
            lbTel2.Text = "71"
            somE1a1.Text = "7"
            goed3a.Visible = True
            goedx.Visible = True

            'tweede teken " + 7" (optellen)
        ElseIf lbTel3.Text = "24" Then

            ' In lbTel3, step 24 only shows a hint, while step 23 below moves the counter to 24.
            ' So a 7 at 23 fills splits2a2, and a second 7 shows this message instead of failing.
            goed2b.Visible = False
            raad4.Visible = False

            raad0.Text = "Dat kan ook, " & tbNaam.Text & " !"
            raad0b.Text = "Maar hier nemen we de eenheden bij de tien."

        ElseIf lbTel3.Text = "12" Then
            lbTel3.Text = "13"
            ' spl72 is hidden when the split digit goes into splits2a1. The 8 handler's lbTel3
            ' step 1 hides the same spl72 when it fills splits2a0.
            spl72.Visible = False
            splits2a1.Text = "7"
            goed2b.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "14" Then
            lbTel3.Text = "15"
            term2a1.Text = "7"
            goed2b.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "20" Then
            lbTel3.Text = "21"
            termE2a1.Text = "7"
            goed3b.Visible = True
            goedx.Visible = True


        ElseIf lbTel3.Text = "23" Then
            lbTel3.Text = "24"
            splits2a2.Text = "7"
            goed1b.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "25" Then
            lbTel3.Text = "26"
            term2a2.Text = "7"
            goed1b.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "29" Then
            ' The new value has a trailing dash, "30-". Under text comparison this differs from
            ' "30", and neither handler here tests lbTel3 for it.
            lbTel3.Text = "30-"
            term2a5.Text = "7"
            goed1b.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "31" Then
            lbTel3.Text = "32"
            ' Hides spl34 and fills splits2a0, the same slot that the 8 button fills at lbTel3
            ' step 1.
            spl34.Visible = False
            splits2a0.Text = "7"
            goed1b.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "36" Then
            lbTel3.Text = "37"
            som2a1.Text = "7"
            goed2b.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "38" Then
            lbTel3.Text = "39"
            somE2a1.Text = "7"
            goed2b.Visible = True
            goedx.Visible = True

            'tweede teken " + 7" (aanvullen)
        ElseIf lbTel4.Text = "34" Then

            ' This is the lbTel4 version of the hint step. Step 33 below moves lbTel4 to 34, so a
            ' repeated 7 lands on this message.
            goed2b.Visible = False
            raad4.Visible = False

            raad0.Text = "Dat kan ook, " & tbNaam.Text & " !"
            raad0b.Text = "Maar hier nemen we de eenheden bij de tien."

        ElseIf lbTel4.Text = "33" Then
            lbTel4.Text = "34"
            term2b3.Text = "7"
            goed1b.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "35" Then
            lbTel4.Text = "36"
            term2a2.Text = "7"
            goed1b.Visible = True
            goedx.Visible = True


        ElseIf lbTel4.Text = "40" Then
            lbTel4.Text = "41"
            term2b4.Text = "7"
            goed3b.Visible = True
            goedx.Visible = True


        ElseIf lbTel4.Text = "16" Then
            lbTel4.Text = "17"
            som2a1.Text = "7"
            goed2b.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "18" Then
            lbTel4.Text = "19"
            somE2a1.Text = "7"
            goed2b.Visible = True
            goedx.Visible = True

            'derde teken " + 7" (optellen köteken)
        ElseIf lbTel5.Text = "3" Then
            ' In the lbTel5 sum steps, a counter ending in 3 moves to the next number and fills
            ' som3a1. A counter ending in 8 jumps to the next ten plus one, fills somE3a1 and
            ' writes the total into a v label.
            lbTel5.Text = "4"
            som3a1.Text = "7"
            goed1c.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "8" Then
            lbTel5.Text = "11"
            somE3a1.Text = "7"
            ' The v label written is vN, where N equals the counter divided by 10 (integer part)
            ' plus 1, and the new counter is N*10+1. From 8, N is 1, so v1 gets "17" and lbTel5
            ' becomes 11. From 288, N is 29, so v29 gets "17" and lbTel5 becomes 291.
            v1.Text = "17"
            goed3c.Visible = True
            goedx.Visible = True

            'derde teken " + 7" (eerste dubbele teken)
        ElseIf lbTel5.Text = "171" Then
            ' In the two-digit term steps, a counter ending in 1 fills term3a1 and moves to the
            ' value ending in 2, for example 171 to 172. That counter is then tested by the
            ' branches that follow.
            lbTel5.Text = "172"
            term3a1.Text = "7"
            goed1c.Visible = True


        ElseIf lbTel5.Text = "231" Then
            lbTel5.Text = "232"
            term3a1.Text = "7"
            goed1c.Visible = True


        ElseIf lbTel5.Text = "311" Then
            lbTel5.Text = "312"
            term3a1.Text = "7"
            goed1c.Visible = True


        ElseIf lbTel5.Text = "381" Then
            lbTel5.Text = "382"
            term3a1.Text = "7"
            goed1c.Visible = True


            'derde teken " + 7" (tweede dubbele teken)
        ElseIf lbTel5.Text = "172" And term3a1.Text = "1" Then
            ' These tests need both the counter and the digit already in term3a1, so the tens
            ' digit decides whether this 7 is accepted as the units digit. With 172 and term3a1
            ' not "1", the chain continues. Unless an lbTel6 value matches, it ends in the
            ' wrong-answer branch.
            lbTel5.Text = "173"
            term3a2.Text = "7"
            goed2c.Visible = True

        ElseIf lbTel5.Text = "232" And term3a1.Text = "2" Then
            lbTel5.Text = "233"
            term3a2.Text = "7"
            goed2c.Visible = True

        ElseIf lbTel5.Text = "312" And term3a1.Text = "2" Then
            lbTel5.Text = "313"
            term3a2.Text = "7"
            goed2c.Visible = True

        ElseIf lbTel5.Text = "382" And term3a1.Text = "2" Then
            lbTel5.Text = "383"
            term3a2.Text = "7"
            goed2c.Visible = True

            'derde teken " + 7" (aanvullen eerste unit)

        ElseIf lbTel5.Text = "13" Then
            ' This follows the same ending-3 and ending-8 pattern as lbTel5 steps 3 and 8, with
            ' steps 13 to 14 and 18 to 21 writing v2.
            lbTel5.Text = "14"
            som3a1.Text = "7"
            goed1c.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "18" Then
            lbTel5.Text = "21"
            somE3a1.Text = "7"
            v2.Text = "17"
            goed3c.Visible = True
            goedx.Visible = True


        ElseIf lbTel5.Text = "43" Then
            lbTel5.Text = "44"
            som3a1.Text = "7"
            goed1c.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "48" Then
            lbTel5.Text = "51"
            somE3a1.Text = "7"
            v5.Text = "17"
            goed3c.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "113" Then
            lbTel5.Text = "114"
            som3a1.Text = "7"
            goed1c.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "118" Then
            lbTel5.Text = "121"
            somE3a1.Text = "7"
            v12.Text = "17"
            goed3c.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "283" Then
            lbTel5.Text = "284"
            som3a1.Text = "7"
            goed1c.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "288" Then
            lbTel5.Text = "291"
            somE3a1.Text = "7"
            v29.Text = "17"
            goed3c.Visible = True
            goedx.Visible = True


        ElseIf lbTel5.Text = "263" Then
            lbTel5.Text = "264"
            som3a1.Text = "7"
            goed1c.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "268" Then
            lbTel5.Text = "271"
            somE3a1.Text = "7"
            v27.Text = "17"
            goed3c.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "235" Then
            lbTel5.Text = "236"
            ' A counter ending in 5 fills termE3a1 and one ending in 6 fills termE3a2, for example
            ' 235 to 236 here and 176 to 177 below.
            termE3a1.Text = "7"
            goed1c.Visible = True

        ElseIf lbTel5.Text = "176" Then
            lbTel5.Text = "177"
            termE3a2.Text = "7"
            goed2c.Visible = True

        ElseIf lbTel5.Text = "316" Then
            lbTel5.Text = "317"
            termE3a2.Text = "7"
            goed2c.Visible = True

        ElseIf lbTel5.Text = "386" Then
            lbTel5.Text = "387"
            termE3a2.Text = "7"
            goed2c.Visible = True

            'derde teken " + 7" (tweede ander teken)

        ElseIf lbTel6.Text = "1-" Then
            ' lbTel6 values end with a dash. Each "N-" branch writes the total into vN and sets
            ' the counter to N+1 without the dash, for example "12-" fills v12 and becomes "13".
            ' These vN labels are the same ones the lbTel5 ending-8 branches write.
            lbTel6.Text = "2"
            somE3b1.Text = "7"
            v1.Text = "17"
            goed2c.Visible = True
            goedx.Visible = True


        ElseIf lbTel6.Text = "2-" Then
            lbTel6.Text = "3"
            somE3b1.Text = "7"
            v2.Text = "17"
            goed2c.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "5-" Then
            lbTel6.Text = "6"
            somE3b1.Text = "7"
            v5.Text = "17"
            goed2c.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "12-" Then
            lbTel6.Text = "13"
            somE3b1.Text = "7"
            v12.Text = "17"
            goed2c.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "27-" Then
            lbTel6.Text = "28"
            somE3b1.Text = "7"
            v27.Text = "17"
            goed2c.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "29-" Then
            lbTel6.Text = "30"
            somE3b1.Text = "7"
            v29.Text = "17"
            goed2c.Visible = True
            goedx.Visible = True

        Else

            ' Reached only when no counter matches. The wrong-answer labels are shown, every
            ' counter is left unchanged, and Exit Sub skips the audio step.
            fout1a.Visible = True : fout1b.Visible = True : fout1c.Visible = True : foutx.Visible = True
            Exit Sub

        End If

        ' This runs after every branch but the wrong-answer one, so whenever aan is
        ' visible the same sound file is set. Assigning URL loads the file into the Windows Media
        ' Player control, which plays it when its autoStart setting is on. The path is absolute,
        ' so the file must exist at exactly that location.
        If aan.Visible = True Then

            audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed2.wav"

        End If

    End Sub


    ''' <summary>
    ''' Does the same job as Klik7 for the digit 8, over the same counters and in the same
    ''' lbTel1-to-lbTel6 order. Its v labels receive "18", and it has no alternative-answer
    ''' branches, so every press that does not fail advances a counter.
    ''' </summary>
    Private Sub Klik8_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Klik8.Click

        ' Step 6 to 7 fills som1b and step 8 to 11 fills somE1a1. This is the same pairing that
        ' Klik7 uses at 66 and 68.
        If lbTel1.Text = "6" Then
            lbTel1.Text = "7"
            som1b.Text = "8"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "8" Then
            lbTel1.Text = "11"
            somE1a1.Text = "8"
            goed3a.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "96" Then
            lbTel1.Text = "97"
            som1b.Text = "8"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "98" Then
            lbTel1.Text = "101"
            somE1a1.Text = "8"
            goed3a.Visible = True
            goedx.Visible = True

            'eerste hele getal (getal van 2 cijfers)
        ElseIf lbTel2.Text = "7" Then
            ' This is the lbTel2 version of the step above, shifted up by one: 7 to 8 fills som1b
            ' and 9 to 11 fills somE1a1.
            lbTel2.Text = "8"
            som1b.Text = "8"
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "9" Then
            lbTel2.Text = "11"
            somE1a1.Text = "8"
            goed3a.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "97" Then
            lbTel2.Text = "98"
            som1b.Text = "8"
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "99" Then
            lbTel2.Text = "101"
            somE1a1.Text = "8"
            goed3a.Visible = True
            goedx.Visible = True

            'tweede teken " + 8" (optellen)
        ElseIf lbTel3.Text = "1" Then
            ' The 8 is written into the split slot splits2a0 while spl72 is hidden, and the
            ' counter moves from 1 to 2.
            lbTel3.Text = "2"
            spl72.Visible = False
            splits2a0.Text = "8"
            goed1b.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "6" Then
            lbTel3.Text = "7"
            som2a1.Text = "8"
            goed2b.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "8" Then
            lbTel3.Text = "9"
            somE2a1.Text = "8"
            goed2b.Visible = True
            goedx.Visible = True

            'tweede teken " + 8" (aanvullen)
        ElseIf lbTel4.Text = "6" Then
            ' lbTel4 uses the same steps, 6 to 7 and 8 to 9, as lbTel3 above. Because lbTel3 is
            ' tested first, lbTel3 wins when both hold the same value.
            lbTel4.Text = "7"
            som2a1.Text = "8"
            goed2b.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "8" Then
            lbTel4.Text = "9"
            somE2a1.Text = "8"
            goed2b.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "36" Then
            lbTel4.Text = "37"
            som2a1.Text = "8"
            goed2b.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "38" Then
            lbTel4.Text = "39"
            somE2a1.Text = "8"
            goed2b.Visible = True
            goedx.Visible = True

            'derde teken " + 8" (eerste dubbele teken)
        ElseIf lbTel5.Text = "291" Then
            lbTel5.Text = "292"
            term3a1.Text = "8"
            goed1c.Visible = True


        ElseIf lbTel5.Text = "351" Then
            lbTel5.Text = "352"
            term3a1.Text = "8"
            goed1c.Visible = True


            'derde teken " + 8" (tweede dubbele teken)
        ElseIf lbTel5.Text = "292" And term3a1.Text = "1" Then
            ' Steps 292 and 352 require term3a1 to read "1". Klik7's steps 232, 312 and 382
            ' require "2".
            lbTel5.Text = "293"
            term3a2.Text = "8"
            goed2c.Visible = True

        ElseIf lbTel5.Text = "352" And term3a1.Text = "1" Then
            lbTel5.Text = "353"
            term3a2.Text = "8"
            goed2c.Visible = True

            'derde teken " + 8" (aanvullen eerste unit)

        ElseIf lbTel5.Text = "23" Then
            lbTel5.Text = "24"
            som3a1.Text = "8"
            goed1c.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "28" Then
            lbTel5.Text = "31"
            somE3a1.Text = "8"
            ' Traced with the same rule: 28 divided by 10 (integer part) plus 1 gives N = 3, so v3
            ' gets "18" and lbTel5 becomes 31.
            v3.Text = "18"
            goed3c.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "33" Then
            lbTel5.Text = "34"
            som3a1.Text = "8"
            goed1c.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "38" Then
            lbTel5.Text = "41"
            somE3a1.Text = "8"
            v4.Text = "18"
            goed3c.Visible = True
            goedx.Visible = True


        ElseIf lbTel5.Text = "83" Then
            lbTel5.Text = "84"
            som3a1.Text = "8"
            goed1c.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "88" Then
            lbTel5.Text = "91"
            somE3a1.Text = "8"
            v9.Text = "18"
            goed3c.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "163" Then
            lbTel5.Text = "164"
            som3a1.Text = "8"
            goed1c.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "168" Then
            lbTel5.Text = "171"
            somE3a1.Text = "8"
            v17.Text = "18"
            goed3c.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "173" Then
            lbTel5.Text = "174"
            som3a1.Text = "8"
            goed1c.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "178" Then
            lbTel5.Text = "181"
            somE3a1.Text = "8"
            v18.Text = "18"
            goed3c.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "273" Then
            lbTel5.Text = "274"
            som3a1.Text = "8"
            goed1c.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "278" Then
            lbTel5.Text = "281"
            somE3a1.Text = "8"
            v28.Text = "18"
            goed3c.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "363" Then
            lbTel5.Text = "364"
            som3a1.Text = "8"
            goed1c.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "368" Then
            lbTel5.Text = "371"
            somE3a1.Text = "8"
            v37.Text = "18"
            goed3c.Visible = True
            goedx.Visible = True


        ElseIf lbTel5.Text = "373" Then
            lbTel5.Text = "374"
            som3a1.Text = "8"
            goed1c.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "378" Then
            lbTel5.Text = "381"
            somE3a1.Text = "8"
            v38.Text = "18"
            goed3c.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "355" Then
            lbTel5.Text = "356"
            termE3a1.Text = "8"
            goed1c.Visible = True

        ElseIf lbTel5.Text = "296" Then
            lbTel5.Text = "297"
            ' Follows the ending-6 rule: 296 moves to 297 and fills termE3a2. Step 355 above
            ' follows the ending-5 rule and fills termE3a1.
            termE3a2.Text = "8"
            goed2c.Visible = True

            'derde teken " + 8" (tweede ander teken)

        ElseIf lbTel6.Text = "3-" Then
            ' This uses the same dash-dropping step as Klik7's lbTel6 branches. For example, "28-"
            ' further down writes v28, the same label that lbTel5 step 278 writes.
            lbTel6.Text = "4"
            somE3b1.Text = "8"
            v3.Text = "18"
            goed2c.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "4-" Then
            lbTel6.Text = "5"
            somE3b1.Text = "8"
            v4.Text = "18"
            goed2c.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "9-" Then
            lbTel6.Text = "10"
            somE3b1.Text = "8"
            v9.Text = "18"
            goed2c.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "17-" Then
            lbTel6.Text = "18"
            somE3b1.Text = "8"
            v17.Text = "18"
            goed2c.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "18-" Then
            lbTel6.Text = "19"
            somE3b1.Text = "8"
            v18.Text = "18"
            goed2c.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "28-" Then
            lbTel6.Text = "29"
            somE3b1.Text = "8"
            v28.Text = "18"
            goed2c.Visible = True
            goedx.Visible = True


        ElseIf lbTel6.Text = "37-" Then
            lbTel6.Text = "38"
            somE3b1.Text = "8"
            v37.Text = "18"
            goed2c.Visible = True
            goedx.Visible = True


        ElseIf lbTel6.Text = "38-" Then
            lbTel6.Text = "39"
            somE3b1.Text = "8"
            v38.Text = "18"
            goed2c.Visible = True
            goedx.Visible = True


        Else
            ' Shows all four wrong-answer labels at once and exits before the audio step. The
            ' counters keep their values, so pressing the correct digit next can still match.
            fout1a.Visible = True : fout1b.Visible = True : fout1c.Visible = True : foutx.Visible = True
            Exit Sub
        End If

        ' Works the same way as the audio step in Klik7 and depends only on whether aan is
        ' visible. Hiding aan therefore silences correct answers for both buttons.
        If aan.Visible = True Then

            audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed2.wav"

        End If
    End Sub

End Class
