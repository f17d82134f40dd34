' Partial class breuk is a drill form where the digit buttons 3, 4 and 5 each accept a digit only
' when one of four step counters is at a step that expects it. The counters are the texts of the
' labels lbTel1 to lbTel4. Each handler tests the counters in a fixed order and acts on the first
' one whose text matches a listed value. On a match it writes its digit into one answer field,
' moves that counter to its next step, and shows a matching goed control and goedx. With no match
' it shows all fout controls and foutx and leaves every counter as it was, so the correct button
' for a step can sit in another handler.
Partial Public Class breuk
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handles button 3. One long ElseIf chain means at most one branch runs per click, so one
    ''' press fills at most one answer field and advances at most one counter.
    ''' </summary>
    Private Sub Klik3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Klik3.Click
        ' The tests compare label text as strings, not numbers, so "4" matches but "04" or " 4"
        ' would fall through to the error branch. lbTel1 is tested before lbTel2, lbTel3 and
        ' lbTel4.
        If lbTel1.Text = "4" Then
            lbTel1.Text = "5"
            ' Each branch writes this handler's digit as text. It lights one of goed1, goed2 or
            ' goed3 with goedx, and which one depends on the field being filled.
            prod1a1.Text = "3"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "21" Then
            lbTel1.Text = "22"
            deler1a1.Text = "3"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "23" Then
            lbTel1.Text = "24"
            noemer1a1.Text = "3"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "64" Then
            lbTel1.Text = "65"
            prod1a1.Text = "3"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "75" Then
            ' Most branches add one to the counter. Here it jumps from 75 to 81, the next value
            ' ending in 1, together with the goed3 indicator. The same pattern shows up elsewhere:
            ' 45 to 51, 25 to 31 and 95 to 101.
            lbTel1.Text = "81"
            prod1a2.Text = "3"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "41" Then
            lbTel2.Text = "42"
            quot2a1.Text = "3"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "42" Then
            lbTel2.Text = "43"
            teller2a1.Text = "3"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "43" Then
            lbTel2.Text = "44"
            noemer2a1.Text = "3"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "46" Then
            ' The counter skips over 45, so at that step button 3 does nothing for lbTel2. Another
            ' handler or counter has to advance it.
            lbTel2.Text = "47"
            fac2a1.Text = "3"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "51" Then
            lbTel2.Text = "52"
            quot2a1.Text = "3"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "52" Then
            lbTel2.Text = "53"
            teller2a1.Text = "3"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "53" Then
            lbTel2.Text = "54"
            noemer2a1.Text = "3"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "56" Then
            lbTel2.Text = "57"
            fac2a1.Text = "3"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "97" Then
            ' From 97 lbTel2 jumps to 101 instead of 98 and lights goed3b, the last indicator used
            ' for that counter.
            lbTel2.Text = "101"
            fac2a2.Text = "3"
            goed3b.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "4" Then
            lbTel3.Text = "5"
            deler3a1.Text = "3"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "81" Then
            lbTel3.Text = "82"
            deeltal3a1.Text = "3"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "141" Then
            lbTel3.Text = "142"
            deeltal3a1.Text = "3"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "181" Then
            lbTel3.Text = "182"
            deeltal3a1.Text = "3"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "122" Then
            lbTel3.Text = "123"
            deeltal3a2.Text = "3"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "46" Then
            lbTel3.Text = "47"
            fac3a1.Text = "3"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "86" Then
            lbTel3.Text = "87"
            fac3a1.Text = "3"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "69" Then
            lbTel3.Text = "70"
            ' quot3a3 and quot3a5 take turns: 69 goes to 70 and writes quot3a3, while 71 goes to
            ' 72 and writes quot3a5. The even step between them, 70, is handled by button 5.
            quot3a3.Text = "3"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "71" Then
            lbTel3.Text = "72"
            quot3a5.Text = "3"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "109" Then
            lbTel3.Text = "110"
            quot3a3.Text = "3"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "111" Then
            lbTel3.Text = "112"
            quot3a5.Text = "3"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "129" Then
            lbTel3.Text = "130"
            quot3a3.Text = "3"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "131" Then
            lbTel3.Text = "132"
            quot3a5.Text = "3"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "149" Then
            lbTel3.Text = "150"
            quot3a3.Text = "3"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "151" Then
            lbTel3.Text = "152"
            quot3a5.Text = "3"
            goed1c.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "1" Then
            lbTel4.Text = "2"
            t0.Text = "3"
            goed1d.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "11" Then
            lbTel4.Text = "12"
            t0.Text = "3"
            goed1d.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "131" Then
            lbTel4.Text = "132"
            t0.Text = "3"
            goed1d.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "151" Then
            lbTel4.Text = "152"
            t0.Text = "3"
            goed1d.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "161" Then
            lbTel4.Text = "162"
            t0.Text = "3"
            goed1d.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "171" Then
            lbTel4.Text = "172"
            t0.Text = "3"
            goed1d.Visible = True
            goedx.Visible = True
        Else
            ' This is the error path. The counters and answer fields are left alone, so the user
            ' can simply press another digit at the same step. Every fout control is made visible
            ' whichever counter was active, and this handler only ever sets them to True.
            fout1.Visible = True
            fout1b.Visible = True
            fout1c.Visible = True
            fout1d.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Handles button 4. It has the same structure and priority order as the button 3 handler; only
    ''' the matched step values and the target fields differ.
    ''' </summary>
    Private Sub Klik4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Klik4.Click
        If lbTel1.Text = "11" Then
            lbTel1.Text = "12"
            deler1a1.Text = "4"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "13" Then
            lbTel1.Text = "14"
            noemer1a1.Text = "4"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "34" Then
            lbTel1.Text = "35"
            prod1a1.Text = "4"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "45" Then
            ' At step 45 the 4 goes into prod1a2 and lbTel1 jumps to 51. At step 95 the same field
            ' and indicator are used, but the counter jumps to 101.
            lbTel1.Text = "51"
            prod1a2.Text = "4"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "95" Then
            lbTel1.Text = "101"
            prod1a2.Text = "4"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "4" Then
            lbTel2.Text = "5"
            deeltal2a2.Text = "4"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "91" Then
            lbTel2.Text = "92"
            quot2a1.Text = "4"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "92" Then
            lbTel2.Text = "93"
            teller2a1.Text = "4"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "93" Then
            lbTel2.Text = "94"
            noemer2a1.Text = "4"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "96" Then
            lbTel2.Text = "97"
            fac2a1.Text = "4"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "14" Then
            lbTel2.Text = "15"
            deeltal2a2.Text = "4"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "34" Then
            lbTel2.Text = "35"
            deeltal2a2.Text = "4"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "74" Then
            lbTel2.Text = "75"
            deeltal2a2.Text = "4"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "55" Then
            lbTel2.Text = "56"
            deeltal2a3.Text = "4"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "85" Then
            lbTel2.Text = "86"
            deeltal2a3.Text = "4"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "67" Then
            ' From 67 lbTel2 jumps to 71 while fac2a2 is filled and goed3b is shown, the same kind
            ' of jump that 27 to 31 makes in the button 5 handler.
            lbTel2.Text = "71"
            fac2a2.Text = "4"
            goed3b.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "61" Then
            lbTel3.Text = "62"
            deeltal3a1.Text = "4"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "162" Then
            lbTel3.Text = "163"
            deeltal3a2.Text = "4"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "44" Then
            lbTel3.Text = "45"
            deler3a1.Text = "4"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "106" Then
            lbTel3.Text = "107"
            fac3a1.Text = "4"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "186" Then
            lbTel3.Text = "187"
            fac3a1.Text = "4"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "29" Then
            lbTel3.Text = "30"
            quot3a3.Text = "4"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "31" Then
            lbTel3.Text = "32"
            quot3a5.Text = "4"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "190" Then
            lbTel3.Text = "191"
            quot3a4.Text = "4"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "192" Then
            ' Step 192 writes quot3a6 and jumps lbTel3 to 201, lighting goed3c. Step 190 above
            ' fills quot3a4 first, and the step in between, 191, belongs to another handler.
            lbTel3.Text = "201"
            quot3a6.Text = "4"
            goed3c.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "31" Then
            lbTel4.Text = "32"
            t0.Text = "4"
            goed1d.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "81" Then
            lbTel4.Text = "82"
            t0.Text = "4"
            goed1d.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "72" Then
            ' lbTel4 at 72 writes e0 rather than t0 and jumps to 81. Step 81 is then matched by
            ' the branch above, so a later press of 4 fills t0 and moves the counter to 82.
            lbTel4.Text = "81"
            e0.Text = "4"
            goed2d.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "111" Then
            lbTel4.Text = "112"
            t0.Text = "4"
            goed1d.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "192" Then
            ' This is the second lbTel4 jump in this handler: 192 to 201, with e0 filled and
            ' goed3d shown instead of goed2d.
            lbTel4.Text = "201"
            e0.Text = "4"
            goed3d.Visible = True
            goedx.Visible = True

        Else
            ' A wrong digit leaves all state as it was and only reveals the fout controls, just
            ' like the other handlers.
            fout1.Visible = True
            fout1b.Visible = True
            fout1c.Visible = True
            fout1d.Visible = True
            foutx.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' Handles button 5. It has the same first-match chain over lbTel1 to lbTel4 with their own
    ''' step values.
    ''' </summary>
    Private Sub Klik5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Klik5.Click
        ' Worked example: with lbTel1 at "1", pressing 5 fills deler1a1 and sets the counter to
        ' "2". At "3", pressing 5 fills noemer1a1 and sets "4", after which the "4" branch of the
        ' button 3 handler accepts a 3 for prod1a1.
        If lbTel1.Text = "1" Then
            lbTel1.Text = "2"
            deler1a1.Text = "5"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "3" Then
            lbTel1.Text = "4"
            noemer1a1.Text = "5"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "54" Then
            lbTel1.Text = "55"
            prod1a1.Text = "5"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "25" Then
            lbTel1.Text = "31"
            prod1a2.Text = "5"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "65" Then
            lbTel1.Text = "71"
            prod1a2.Text = "5"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "1" Then
            lbTel2.Text = "2"
            quot2a1.Text = "5"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "2" Then
            lbTel2.Text = "3"
            teller2a1.Text = "5"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "3" Then
            lbTel2.Text = "4"
            noemer2a1.Text = "5"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "6" Then
            lbTel2.Text = "7"
            fac2a1.Text = "5"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "21" Then
            lbTel2.Text = "22"
            quot2a1.Text = "5"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "22" Then
            lbTel2.Text = "23"
            teller2a1.Text = "5"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "23" Then
            lbTel2.Text = "24"
            noemer2a1.Text = "5"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "26" Then
            lbTel2.Text = "27"
            fac2a1.Text = "5"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "84" Then
            lbTel2.Text = "85"
            deeltal2a2.Text = "5"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "25" Then
            lbTel2.Text = "26"
            deeltal2a3.Text = "5"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "27" Then
            ' From 27 lbTel2 jumps to 31 as fac2a2 is filled. Step 26 just before it is reached
            ' through the "25" branch above, and step 27 is set by the "26" branch.
            lbTel2.Text = "31"
            fac2a2.Text = "5"
            goed3b.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "2" Then
            lbTel3.Text = "3"
            deeltal3a2.Text = "5"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "5" Then
            lbTel3.Text = "6"
            quot3a2.Text = "5"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "8" Then
            lbTel3.Text = "9"
            fac3a2.Text = "5"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "101" Then
            lbTel3.Text = "102"
            deeltal3a1.Text = "5"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "142" Then
            lbTel3.Text = "143"
            deeltal3a2.Text = "5"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "84" Then
            lbTel3.Text = "85"
            deler3a1.Text = "5"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "145" Then
            lbTel3.Text = "146"
            quot3a2.Text = "5"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "148" Then
            lbTel3.Text = "149"
            fac3a2.Text = "5"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "66" Then
            lbTel3.Text = "67"
            fac3a1.Text = "5"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "126" Then
            lbTel3.Text = "127"
            fac3a1.Text = "5"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "169" Then
            lbTel3.Text = "170"
            quot3a3.Text = "5"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "171" Then
            lbTel3.Text = "172"
            quot3a5.Text = "5"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "70" Then
            lbTel3.Text = "71"
            quot3a4.Text = "5"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "72" Then
            ' At 72 lbTel3 jumps to 81 while quot3a6 is filled. At 132 the same field jumps to
            ' 141, both lighting goed3c.
            lbTel3.Text = "81"
            quot3a6.Text = "5"
            goed3c.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "130" Then
            lbTel3.Text = "131"
            quot3a4.Text = "5"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "132" Then
            lbTel3.Text = "141"
            quot3a6.Text = "5"
            goed3c.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "2" Then
            lbTel4.Text = "11"
            e0.Text = "5"
            goed2d.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "12" Then
            lbTel4.Text = "21"
            e0.Text = "5"
            goed2d.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "22" Then
            lbTel4.Text = "31"
            e0.Text = "5"
            goed2d.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "52" Then
            lbTel4.Text = "61"
            e0.Text = "5"
            goed2d.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "82" Then
            lbTel4.Text = "91"
            e0.Text = "5"
            goed2d.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "181" Then
            ' At 181 this handler writes t0, not e0. lbTel4 only moves to 182 and lights goed1d,
            ' unlike the e0 branches around it that jump to the next value ending in 1.
            lbTel4.Text = "182"
            t0.Text = "5"
            goed1d.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "132" Then
            lbTel4.Text = "141"
            e0.Text = "5"
            goed2d.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "162" Then
            lbTel4.Text = "171"
            e0.Text = "5"
            goed2d.Visible = True
            goedx.Visible = True
        Else
            ' The error branch is the same as in the other two handlers: no counter changes, and
            ' all fout controls plus foutx are made visible.
            fout1.Visible = True
            fout1b.Visible = True
            fout1c.Visible = True
            fout1d.Visible = True
            foutx.Visible = True
        End If
    End Sub

End Class
