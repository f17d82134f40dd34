' Drives a times-table drill form from a timer: on each tick it resets the panel layout, then
' reads the text of the step labels lbTel1 to lbTel10 as state codes. A code of "1+" marks the
' start of a step: the shared view and the score fields Goed, Fout, Totaal and op are reset. The
' first such step, in order lbTel1 to lbTel10, is then rewritten to "1" and given its prompts,
' keypad values and exercise. The visibility of goedx and foutx acts as a one-tick answer signal
' that chooses a sound, refreshes the score labels through GoedScore, FoutScore, TotaalScore and
' OpScore, and then hides the signal. While fout1 shows, the codes in lbTel3 and lbTel6 pick the
' error line and the position, size and text of the hint label hulp.
Imports System.Data.SqlServerCe
Partial Public Class maaltafels_4_5_6
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each block reads state left by the blocks before it in the same tick, so their order
    ''' matters. The step chain relies on the reset above it. The sound is chosen before goedx and
    ''' foutx are hidden. Hint text is written after hint placement, so the text block overrides any
    ''' text the placement block set.
    ''' </summary>
    Private Sub Timer100_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer100.Tick
        ' These positions and sizes are set again on every tick, so any move of these controls
        ' made elsewhere is undone within one timer interval.
        evaluatiepanel.Location = New Point(10, 30)
        webpanel.Location = New Point(10, 0)
        naampanel.Location = New Point(0, 0)
        auteurspanel.Location = New Point(0, 0)

        ' The three lists share x = 599 and stack down the right side: lbEv1 spans y 2 to 302,
        ' which is exactly where lbEv2 starts.
        lbEv1.Location = New Point(599, 2)
        lbEv2.Location = New Point(599, 302)
        lbEv3.Location = New Point(599, 423)
        lbEv1.Size = New Size(379, 300)
        lbEv2.Size = New Size(379, 127)
        lbEv3.Size = New Size(379, 175)

        ' This keeps the caret in the name box while it is empty, because tbNaam.Text is built
        ' into every prompt below. Later Focus calls in the same tick (fac5, tb0, fac3) take the
        ' focus instead.
        If tbNaam.Text = "" Then tbNaam.Focus()

        ' VB's Or does not short-circuit, so all ten labels are read. The reset runs on any tick
        ' where at least one of them reads "1+". The chain below turns only one marker into "1"
        ' per tick, so if another label still reads "1+", the reset runs again on the next tick.
        If (lbTel1.Text = "1+") Or (lbTel2.Text = "1+") Or (lbTel3.Text = "1+") Or (lbTel4.Text = "1+") Or (lbTel5.Text = "1+") Or (lbTel6.Text = "1+") Or _
           (lbTel7.Text = "1+") Or (lbTel8.Text = "1+") Or (lbTel9.Text = "1+") Or (lbTel10.Text = "1+") Then

            raad3.Text = "Fout, " & tbNaam.Text & " !      Probeer opnieuw."
            ' This restores the pair to the state in which aan is visible, and aan.Visible is what
            ' the sound checks after the step chain test.
            btAan.Visible = True
            aan.Visible = True
            btUit.Visible = False
            uit.Visible = False
            auteurspanel.Visible = False
            Panel1.Visible = True
            Panel2.Visible = False
            mnInfo.Visible = False
            titel.Visible = False
            hulp.Visible = False
            Klik.Visible = True
            lbKlik.Visible = True
            KlikX.Visible = False
            weet.Visible = False
            is1.Visible = False
            Panel2a1.Visible = False
            Panel2a4.Visible = False

            ' The factor steps (lbTel3, lbTel6) call fac5.Focus again after they make Panel2
            ' visible, because this call happens right after Panel2 is hidden.
            fac5.Focus()
            ' The keypad goes back to the digits 0 to 9 plus "x". The digit steps (lbTel2, 5, 8,
            ' 9, 10) use this layout as it is. The table steps (lbTel1, 4, 7) overwrite it with
            ' multiples.
            Klik0.Text = "0"
            Klik1.Text = "1"
            Klik2.Text = "2"
            Klik3.Text = "3"
            Klik4.Text = "4"
            Klik5.Text = "5"
            Klik6.Text = "6"
            Klik7.Text = "7"
            Klik8.Text = "8"
            Klik9.Text = "9"
            klik10.Text = "x"
            ' lb1 to lb20 are recoloured, but only lb2 to lb20 are cleared below, because every
            ' step writes its own question into lb1.
            lb1.BackColor = Color.LemonChiffon
            lb2.BackColor = Color.LemonChiffon
            lb3.BackColor = Color.LemonChiffon
            lb4.BackColor = Color.LemonChiffon
            lb5.BackColor = Color.LemonChiffon
            lb6.BackColor = Color.LemonChiffon
            lb7.BackColor = Color.LemonChiffon
            lb8.BackColor = Color.LemonChiffon
            lb9.BackColor = Color.LemonChiffon
            lb10.BackColor = Color.LemonChiffon
            lb11.BackColor = Color.LemonChiffon
            lb12.BackColor = Color.LemonChiffon
            lb13.BackColor = Color.LemonChiffon
            lb14.BackColor = Color.LemonChiffon
            lb15.BackColor = Color.LemonChiffon
            lb16.BackColor = Color.LemonChiffon
            lb17.BackColor = Color.LemonChiffon
            lb18.BackColor = Color.LemonChiffon
            lb19.BackColor = Color.LemonChiffon
            lb20.BackColor = Color.LemonChiffon
            lb1.ForeColor = Color.Blue
            lb2.ForeColor = Color.Blue
            lb3.ForeColor = Color.Blue
            lb4.ForeColor = Color.Blue
            lb5.ForeColor = Color.Blue
            lb6.ForeColor = Color.Blue
            lb7.ForeColor = Color.Blue
            lb8.ForeColor = Color.Blue
            lb9.ForeColor = Color.Blue
            lb10.ForeColor = Color.Blue
            lb11.ForeColor = Color.Blue
            lb12.ForeColor = Color.Blue
            lb13.ForeColor = Color.Blue
            lb14.ForeColor = Color.Blue
            lb15.ForeColor = Color.Blue
            lb16.ForeColor = Color.Blue
            lb17.ForeColor = Color.Blue
            lb18.ForeColor = Color.Blue
            lb19.ForeColor = Color.Blue
            lb20.ForeColor = Color.Blue
            ' fac5 alone gets LightYellow among the fac boxes, matching the box that receives
            ' focus. fac3 and fac4 return to LemonChiffon so the swap codes at the end of the
            ' handler can highlight them again.
            fac1.BackColor = Color.LemonChiffon
            fac2.BackColor = Color.LemonChiffon
            fac3.BackColor = Color.LemonChiffon
            fac4.BackColor = Color.LemonChiffon
            fac5.BackColor = Color.LightYellow
            fac6.BackColor = Color.LemonChiffon
            fac7.BackColor = Color.LemonChiffon
            fac8.BackColor = Color.LemonChiffon
            T1.BackColor = Color.LightYellow
            T2.BackColor = Color.LightYellow
            T3.BackColor = Color.LightYellow
            T4.BackColor = Color.LightYellow
            teken.BackColor = Color.Gold
            groep.BackColor = Color.LightYellow
            lb2.Text = ""
            lb3.Text = ""
            lb4.Text = ""
            lb5.Text = ""
            lb6.Text = ""
            lb7.Text = ""
            lb8.Text = ""
            lb9.Text = ""
            lb10.Text = ""
            lb11.Text = ""
            lb12.Text = ""
            lb13.Text = ""
            lb14.Text = ""
            lb15.Text = ""
            lb16.Text = ""
            lb17.Text = ""
            lb18.Text = ""
            lb19.Text = ""
            lb20.Text = ""
            ' fac1, fac2 and fac6 keep their text; the two factor steps write fac6 themselves.
            fac3.Text = ""
            fac4.Text = ""
            fac5.Text = ""
            fac7.Text = ""
            fac8.Text = ""
            T1.Text = ""
            T2.Text = ""
            T3.Text = ""
            T4.Text = ""
            teken.Text = ""
            groep.Text = ""
            ' goed1, goed2, goed1a, goed2a and fout1 are hidden so the praise, error and hint
            ' blocks below skip the reset tick. goedx and foutx are not touched, so a pending
            ' answer signal is still handled afterwards.
            goed1a.Visible = False
            goed2a.Visible = False
            goed1.Visible = False
            goed2.Visible = False
            fout1.Visible = False
            raad0.Visible = True
            raad1.Visible = False
            raad2.Visible = False
            raad3.Visible = False
            ' Labels and fields are zeroed together, so every step start begins with zero scores
            ' and the labels agree with the fields until the next answer signal.
            lbGoed.Text = "0"
            lbFout.Text = "0"
            lbTot.Text = "0"
            lbOp.Text = "0"
            Goed = 0
            Fout = 0
            Totaal = 0
            op = 0
            evaluatiepanel.Visible = False
            picBlij.Visible = False
            picFier.Visible = False
            picSip.Visible = False

        End If

        ' Only one branch of this ElseIf chain runs per tick, lowest label first. Example: lbTel2
        ' and lbTel4 both read "1+". Tick one resets and sets up step 2. Tick two resets again and
        ' sets up step 4, whose prompts replace those of step 2.
        If lbTel1.Text = "1+" Then
            ' Rewriting "1+" to "1" is what stops the reset block from firing on every following
            ' tick.
            lbTel1.Text = "1"
            raad0.Text = tbNaam.Text & ", ken je de maaltafel van 5 ?   Ook de omkeringen ?"
            raad1.Text = "Juist, " & tbNaam.Text & " !  Lees wat je nu ziet."
            raad2.Text = "Goed, " & tbNaam.Text & " !  Lees wat je nu ziet."
            lbKlik.Text = "Klik op het juiste getal."
            ' The keypad now holds the multiples of 5 from 0 to 50 on Klik0 to klik10, so the
            ' answer 45 to 9 x 5 sits on Klik9.
            lb1.Text = "9 x 5"
            Klik0.Text = "0"
            Klik1.Text = "5"
            Klik2.Text = "10"
            Klik3.Text = "15"
            Klik4.Text = "20"
            Klik5.Text = "25"
            Klik6.Text = "30"
            Klik7.Text = "35"
            Klik8.Text = "40"
            Klik9.Text = "45"
            klik10.Text = "50"
            ' This step alone makes mnInfo visible again after the reset hid it; the other steps
            ' leave it hidden.
            mnInfo.Visible = True
            titel.Visible = False

        ElseIf lbTel2.Text = "1+" Then
            ' This step changes no keypad text, so it uses the digit keys restored by the reset.
            ' The answer 35 to 7 x 5 is built from two digit clicks, and raad1 carries the message
            ' for a correct first digit.
            lbTel2.Text = "1"
            raad0.Text = tbNaam.Text & ", vorm het juiste antwoord in twee keer."
            raad1.Text = "Het eerste cijfer is al goed, " & tbNaam.Text & " !"
            raad2.Text = "Schitterend, " & tbNaam.Text & " !  Doe zo voort."
            lbKlik.Text = "Klik op het juiste cijfer."
            lb1.Text = "7 x 5"

        ElseIf lbTel3.Text = "1+" Then
            ' Panel2 replaces Panel1, and fac5 is focused again now that the panel swap is done.
            lbTel3.Text = "1"
            Panel2.Visible = True
            Panel1.Visible = False
            fac5.Focus()
            raad0.Text = tbNaam.Text & ", vul het vakje met de knipperende cursor in."
            raad1.Text = "Mooi, " & tbNaam.Text & " !  Doe zo voort."
            raad2.Text = "Knap, " & tbNaam.Text & " !  Doe zo voort."
            titel.Text = "Ik doe  een groepje meer."
            ' raad1x and raad2x show the worked model 6 x 8 = 5 x 8 + 8 = 40 + 8 = 48. oef and
            ' fac6 then pose 6 x 4, with fac6 preset to 4.
            raad1x.Text = "6 x 8  =  ?"
            raad2x.Text = "Ik doe  5 x 8  =  8 x 5  =  40              40 + 8  =  48             6 x 8  =  48"
            oef.Text = "6 x 4"
            fac6.Text = "4"
            titel.Visible = True
            ' The click keypad heading is hidden because this step's prompt asks for typing into
            ' the box with the cursor.
            Klik.Visible = False
            lbKlik.Visible = False

        ElseIf lbTel4.Text = "1+" Then
            lbTel4.Text = "1"
            ' The keypad becomes the multiples of 6 from 0 to 60, so the answer 54 to 9 x 6 is on
            ' Klik9.
            raad0.Text = tbNaam.Text & ", ken je de maaltafel van 6 ?   Ook de omkeringen ?"
            raad1.Text = "Prima, " & tbNaam.Text & " !  Lees wat je nu ziet."
            raad2.Text = "Bravo, " & tbNaam.Text & " !  Lees wat je nu ziet."
            lbKlik.Text = "Klik op het juiste getal."
            lb1.Text = "9 x 6"
            Klik0.Text = "0"
            Klik1.Text = "6"
            Klik2.Text = "12"
            Klik3.Text = "18"
            Klik4.Text = "24"
            Klik5.Text = "30"
            Klik6.Text = "36"
            Klik7.Text = "42"
            Klik8.Text = "48"
            Klik9.Text = "54"
            klik10.Text = "60"

        ElseIf lbTel5.Text = "1+" Then
            lbTel5.Text = "1"
            ' As in step 2, the reset's digit keypad is kept and the answer 42 to 7 x 6 is built
            ' from two clicks.
            raad0.Text = tbNaam.Text & ", vorm het juiste antwoord in twee keer."
            raad1.Text = "Het eerste cijfer is al goed, " & tbNaam.Text & " !"
            raad2.Text = "Fijn zo, " & tbNaam.Text & " !  Doe zo voort."
            lbKlik.Text = "Klik op het juiste cijfer."
            lb1.Text = "7 x 6"

        ElseIf lbTel6.Text = "1+" Then
            lbTel6.Text = "1"
            ' This mirrors step 3, but uses one group fewer: the model is 4 x 8 = 5 x 8 - 8 = 40 -
            ' 8 = 32, and the exercise is 4 x 3, with fac6 preset to 3.
            Panel2.Visible = True
            Panel1.Visible = False
            fac5.Focus()
            raad0.Text = tbNaam.Text & ", vul het vakje met de knipperende cursor in."
            raad1.Text = "Mooi zo, " & tbNaam.Text & " !  Doe zo voort."
            raad2.Text = "Flink zo, " & tbNaam.Text & " !  Doe zo voort."
            titel.Visible = True
            titel.Text = "Ik doe een groepje minder."
            raad1x.Text = "4 x 8  =  ?"
            raad2x.Text = "Ik doe  5 x 8  =  8 x 5  =  40               40 - 8  =  32               4 x 8  =  32"
            oef.Text = "4 x 3"
            fac6.Text = "3"
            Klik.Visible = False
            lbKlik.Visible = False


        ElseIf lbTel7.Text = "1+" Then
            lbTel7.Text = "1"
            ' The keypad becomes the multiples of 4 from 0 to 40, so the answer 36 to 9 x 4 is on
            ' Klik9.
            raad0.Text = tbNaam.Text & ", ken je de maaltafel van 4 ?   Ook de omkeringen ?"
            raad1.Text = "Proficiat, " & tbNaam.Text & " !  Lees wat je nu ziet."
            raad2.Text = "Prachtig, " & tbNaam.Text & " !  Lees wat je nu ziet."
            lbKlik.Text = "Klik op het juiste getal."
            lb1.Text = "9 x 4"
            Klik0.Text = "0"
            Klik1.Text = "4"
            Klik2.Text = "8"
            Klik3.Text = "12"
            Klik4.Text = "16"
            Klik5.Text = "20"
            Klik6.Text = "24"
            Klik7.Text = "28"
            Klik8.Text = "32"
            Klik9.Text = "36"
            klik10.Text = "40"

        ElseIf lbTel8.Text = "1+" Then
            lbTel8.Text = "1"
            raad0.Text = tbNaam.Text & ", vorm het juiste antwoord in twee keer."
            raad1.Text = "Het eerste cijfer is al goed, " & tbNaam.Text & " !"
            raad2.Text = "Prachtig, " & tbNaam.Text & " !  Doe zo voort."
            lbKlik.Text = "Klik op het juiste cijfer."
            lb1.Text = "7 x 4"

        ElseIf lbTel9.Text = "1+" Then
            lbTel9.Text = "1"
            ' This step keeps the digit keypad, and 3 x 5 = 15 takes two clicks.
            raad0.Text = tbNaam.Text & ", vorm het juiste antwoord in twee keer."
            raad1.Text = "Het eerste cijfer is al goed, " & tbNaam.Text & " !"
            raad2.Text = "Uitstekend, " & tbNaam.Text & " !  Doe zo voort."
            lbKlik.Text = "Klik op het juiste cijfer."
            lb1.Text = "3 x 5"

        ElseIf lbTel10.Text = "1+" Then
            lbTel10.Text = "1"
            ' This step keeps the digit keypad, and the missing factor in 15 = ? x 5 is the single
            ' digit 3.
            raad0.Text = tbNaam.Text & ", ken je de maaltafels van 4, 5 en 6 zeer goed ?"
            raad1.Text = "Prima, " & tbNaam.Text & " !  Lees wat je nu ziet."
            raad2.Text = "Bravo, " & tbNaam.Text & " !  Lees wat je nu ziet."
            lbKlik.Text = "Klik op het juiste cijfer."
            lb1.Text = "15 = ? x 5"

        End If

        ' = binds tighter than And, so this reads goedx.Visible And (aan.Visible = True). It must
        ' run before the next block hides goedx and foutx, so the URL is assigned only on the tick
        ' a signal first appears. If both signals show, goedx wins.
        If goedx.Visible And aan.Visible = True Then
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed4.wav"
        ElseIf foutx.Visible And aan.Visible = True Then
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\fout4.wav"
        End If

        ' goedx and foutx work as one-tick signals. The tick that finds one visible hides it and
        ' copies the score results into the labels. The next tick finds it hidden and leaves the
        ' labels alone. A correct answer also hides hulp and moves focus to tb0.
        If goedx.Visible Then
            goedx.Visible = False
            fout1.Visible = False
            hulp.Visible = False
            tb0.Focus()
            lbGoed.Text = GoedScore()
            lbTot.Text = TotaalScore()
            lbOp.Text = OpScore()
        ElseIf foutx.Visible Then
            ' A wrong answer shows raad3 and hides every praise flag and praise line, so a pending
            ' praise message is not shown together with the error.
            raad3.Visible = True
            foutx.Visible = False
            goed1a.Visible = False
            goed2a.Visible = False
            goed1.Visible = False
            goed2.Visible = False
            raad1.Visible = False
            raad2.Visible = False
            lbFout.Text = FoutScore()
            lbTot.Text = TotaalScore()
            lbOp.Text = OpScore()
        End If

        ' These flags are not hidden here, so this block repeats on every tick while one of them
        ' stays visible. The priority is goed1, goed2, goed1a, then goed2a. The first two also
        ' show KlikX, while the "a" variants hide hulp instead.
        If goed1.Visible Then
            raad1.Visible = True
            raad2.Visible = False
            raad3.Visible = False
            KlikX.Visible = True
            Timer1500.Enabled = True
        ElseIf goed2.Visible Then
            raad1.Visible = False
            raad2.Visible = True
            raad3.Visible = False
            KlikX.Visible = True
            Timer1500.Enabled = True
        ElseIf goed1a.Visible Then
            raad1.Visible = True
            raad2.Visible = False
            raad3.Visible = False
            hulp.Visible = False
            Timer1500.Enabled = True
        ElseIf goed2a.Visible Then
            raad1.Visible = False
            raad2.Visible = True
            raad3.Visible = False
            hulp.Visible = False
            Timer1500.Enabled = True
        End If

        ' This runs after the step chain. So on a tick where a code reads "51" (or lbTel6 reads "41",
        ' its first factor-swap exercise), the focus given to fac5 moves to fac3. It is applied
        ' again on every tick while the code stays the same.
        If (lbTel3.Text = "51") Or (lbTel6.Text = "41") Or (lbTel6.Text = "51") Then
            weet.Visible = True
            is1.Visible = True
            Panel2a1.Visible = True
            Panel2a4.Visible = True
            fac3.Focus()
        End If

        ' And binds tighter than Or, so each pair is read as code And fout1. Example: lbTel3 =
        ' "16" with fout1 visible gives the "correct your mistake" line, while lbTel3 = "18" falls
        ' through to the next test.
        If (lbTel3.Text = "6") And (fout1.Visible) Or (lbTel3.Text = "16") And (fout1.Visible) Or (lbTel3.Text = "26") And (fout1.Visible) Or _
           (lbTel3.Text = "46") And (fout1.Visible) Or (lbTel3.Text = "7") And (fout1.Visible) Or (lbTel3.Text = "17") And (fout1.Visible) Or _
           (lbTel3.Text = "27") And (fout1.Visible) Or (lbTel3.Text = "37") And (fout1.Visible) Or (lbTel3.Text = "47") And (fout1.Visible) Or _
           (lbTel3.Text = "58") And (fout1.Visible) Or (lbTel3.Text = "78") And (fout1.Visible) Or (lbTel3.Text = "88") And (fout1.Visible) Or _
           (lbTel3.Text = "59") And (fout1.Visible) Or (lbTel3.Text = "69") And (fout1.Visible) Or (lbTel3.Text = "79") And (fout1.Visible) Or _
           (lbTel3.Text = "89") And (fout1.Visible) Or (lbTel6.Text = "6") And (fout1.Visible) Or (lbTel6.Text = "26") And (fout1.Visible) Or _
           (lbTel6.Text = "58") And (fout1.Visible) Or (lbTel6.Text = "7") And (fout1.Visible) Or (lbTel6.Text = "17") And (fout1.Visible) Or _
           (lbTel6.Text = "27") And (fout1.Visible) Or (lbTel6.Text = "37") And (fout1.Visible) Or (lbTel6.Text = "49") And (fout1.Visible) Or _
           (lbTel6.Text = "58") And (fout1.Visible) Or (lbTel6.Text = "59") And (fout1.Visible) Or (lbTel6.Text = "69") And (fout1.Visible) Then
            raad3.Text = "  Fout, " & tbNaam.Text & " !   Verbeter je fout."

        ElseIf (fout1.Visible) And (lbTel3.Text <> "0") Or (fout1.Visible) And (lbTel6.Text <> "0") Then
            ' Here any code other than "0" in either label is enough. So with fout1 visible,
            ' lbTel6 = "9" picks this line even when lbTel3 reads "0".
            raad3.Text = "  Fout, " & tbNaam.Text & " !   Kijk naar het donkerblauwe vak."

        End If

        ' Placement block: while fout1 shows, hulp is made visible and given a position and size
        ' for the current code. In the codes listed, the units digit selects the layout and the
        ' tens digit the exercise. For example, lbTel3 = "1", "11", "21", "31" and "41" all use
        ' (265, 208). The text block after this one then picks the wording from the full code.
        If ((lbTel3.Text = "51") And (fout1.Visible)) Or ((lbTel3.Text = "61") And (fout1.Visible)) Or ((lbTel3.Text = "71") And (fout1.Visible)) Or ((lbTel3.Text = "81") And (fout1.Visible)) Or _
           ((lbTel6.Text = "41") And (fout1.Visible)) Or ((lbTel6.Text = "51") And (fout1.Visible)) Or ((lbTel6.Text = "61") And (fout1.Visible)) Then
            ' Example: lbTel3 = "61" with fout1 puts hulp at (690, 165), 246 by 63. The text block
            ' then sets the swap hint for 7 x 6 becoming 6 x 7.
            hulp.Visible = True
            hulp.Location = New Point(690, 165)
            hulp.Size = New Size(246, 63)
        ElseIf ((lbTel3.Text = "52") And (fout1.Visible)) Or ((lbTel3.Text = "62") And (fout1.Visible)) Or ((lbTel3.Text = "72") And (fout1.Visible)) Or ((lbTel3.Text = "82") And (fout1.Visible)) Or _
           ((lbTel6.Text = "42") And (fout1.Visible)) Or ((lbTel6.Text = "52") And (fout1.Visible)) Or ((lbTel6.Text = "62") And (fout1.Visible)) Then
            hulp.Visible = True
            hulp.Location = New Point(711, 186)
            hulp.Size = New Size(200, 40)
        ElseIf ((lbTel3.Text = "1") And (fout1.Visible)) Or ((lbTel3.Text = "11") And (fout1.Visible)) Or ((lbTel3.Text = "21") And (fout1.Visible)) Or ((lbTel3.Text = "31") And (fout1.Visible)) Or _
           ((lbTel3.Text = "41") And (fout1.Visible)) Or ((lbTel3.Text = "53") And (fout1.Visible)) Or ((lbTel3.Text = "63") And (fout1.Visible)) Or ((lbTel3.Text = "73") And (fout1.Visible)) Or _
           ((lbTel3.Text = "83") And (fout1.Visible)) Or ((lbTel6.Text = "1") And (fout1.Visible)) Or ((lbTel6.Text = "11") And (fout1.Visible)) Or ((lbTel6.Text = "21") And (fout1.Visible)) Or _
           ((lbTel6.Text = "31") And (fout1.Visible)) Or ((lbTel6.Text = "43") And (fout1.Visible)) Or ((lbTel6.Text = "53") And (fout1.Visible)) Or ((lbTel6.Text = "63") And (fout1.Visible)) Then
            hulp.Visible = True
            hulp.Location = New Point(265, 208)
            hulp.Size = New Size(161, 100)
        ElseIf ((lbTel3.Text = "2") And (fout1.Visible)) Or ((lbTel3.Text = "12") And (fout1.Visible)) Or ((lbTel3.Text = "22") And (fout1.Visible)) Or ((lbTel3.Text = "32") And (fout1.Visible)) Or _
           ((lbTel3.Text = "42") And (fout1.Visible)) Or ((lbTel3.Text = "54") And (fout1.Visible)) Or ((lbTel3.Text = "64") And (fout1.Visible)) Or ((lbTel3.Text = "74") And (fout1.Visible)) Or _
           ((lbTel3.Text = "84") And (fout1.Visible)) Or ((lbTel6.Text = "2") And (fout1.Visible)) Or ((lbTel6.Text = "12") And (fout1.Visible)) Or ((lbTel6.Text = "22") And (fout1.Visible)) Or _
           ((lbTel6.Text = "32") And (fout1.Visible)) Or ((lbTel6.Text = "44") And (fout1.Visible)) Or ((lbTel6.Text = "54") And (fout1.Visible)) Or ((lbTel6.Text = "64") And (fout1.Visible)) Then
            hulp.Visible = True
            hulp.Location = New Point(662, 273)
            hulp.Size = New Size(205, 35)
        ElseIf ((lbTel3.Text = "3") And (fout1.Visible)) Or ((lbTel3.Text = "13") And (fout1.Visible)) Or ((lbTel3.Text = "23") And (fout1.Visible)) Or ((lbTel3.Text = "33") And (fout1.Visible)) Or _
           ((lbTel3.Text = "43") And (fout1.Visible)) Or ((lbTel3.Text = "55") And (fout1.Visible)) Or ((lbTel3.Text = "65") And (fout1.Visible)) Or ((lbTel3.Text = "75") And (fout1.Visible)) Or _
           ((lbTel3.Text = "85") And (fout1.Visible)) Or ((lbTel6.Text = "3") And (fout1.Visible)) Or ((lbTel6.Text = "13") And (fout1.Visible)) Or ((lbTel6.Text = "23") And (fout1.Visible)) Or _
           ((lbTel6.Text = "33") And (fout1.Visible)) Or ((lbTel6.Text = "45") And (fout1.Visible)) Or ((lbTel6.Text = "55") And (fout1.Visible)) Or ((lbTel6.Text = "65") And (fout1.Visible)) Then
            hulp.Visible = True
            hulp.Location = New Point(267, 353)
            hulp.Size = New Size(152, 35)
        ElseIf ((lbTel3.Text = "4") And (fout1.Visible)) Or ((lbTel3.Text = "14") And (fout1.Visible)) Or ((lbTel3.Text = "24") And (fout1.Visible)) Or ((lbTel3.Text = "34") And (fout1.Visible)) Or _
           ((lbTel3.Text = "44") And (fout1.Visible)) Or ((lbTel3.Text = "56") And (fout1.Visible)) Or ((lbTel3.Text = "66") And (fout1.Visible)) Or ((lbTel3.Text = "76") And (fout1.Visible)) Or _
           ((lbTel3.Text = "86") And (fout1.Visible)) Then
            ' The text block has no branch for these codes, so the text set here is what shows.
            ' For lbTel3, the hint asks for a plus sign; the matching lbTel6 codes in the next
            ' branch get the minus hint.
            hulp.Visible = True
            hulp.Location = New Point(256, 300)
            hulp.Size = New Size(168, 90)
            hulp.Text = "Ik moet een groepje bijdoen ! Dus :  plusteken."
        ElseIf ((lbTel6.Text = "4") And (fout1.Visible)) Or ((lbTel6.Text = "14") And (fout1.Visible)) Or ((lbTel6.Text = "24") And (fout1.Visible)) Or ((lbTel6.Text = "34") And (fout1.Visible)) Or _
           ((lbTel6.Text = "46") And (fout1.Visible)) Or ((lbTel6.Text = "56") And (fout1.Visible)) Or ((lbTel6.Text = "66") And (fout1.Visible)) Then
            hulp.Visible = True
            hulp.Location = New Point(256, 300)
            hulp.Size = New Size(168, 90)
            hulp.Text = "Ik moet een groepje afdoen ! Dus :  minteken."
        ElseIf ((lbTel3.Text = "5") And (fout1.Visible)) Or ((lbTel3.Text = "15") And (fout1.Visible)) Or ((lbTel3.Text = "25") And (fout1.Visible)) Or ((lbTel3.Text = "35") And (fout1.Visible)) Or _
           ((lbTel3.Text = "45") And (fout1.Visible)) Or ((lbTel6.Text = "5") And (fout1.Visible)) Or ((lbTel6.Text = "15") And (fout1.Visible)) Or ((lbTel6.Text = "25") And (fout1.Visible)) Or _
           ((lbTel6.Text = "35") And (fout1.Visible)) Then
            ' The placement is shared here, but the text block gives each of these codes its own
            ' wording, with the "add a group" hint for lbTel3 and the "remove a group" hint for
            ' lbTel6.
            hulp.Visible = True
            hulp.Location = New Point(264, 288)
            hulp.Size = New Size(158, 99)
        ElseIf ((lbTel3.Text = "57") And (fout1.Visible)) Or ((lbTel3.Text = "67") And (fout1.Visible)) Or ((lbTel3.Text = "77") And (fout1.Visible)) Or ((lbTel3.Text = "87") And (fout1.Visible)) Or _
           ((lbTel6.Text = "47") And (fout1.Visible)) Or ((lbTel6.Text = "57") And (fout1.Visible)) Or ((lbTel6.Text = "67") And (fout1.Visible)) Then
            hulp.Visible = True
            hulp.Location = New Point(244, 283)
            hulp.Size = New Size(200, 104)
        ElseIf ((lbTel3.Text = "36") And (fout1.Visible)) Or ((lbTel3.Text = "68") And (fout1.Visible)) Then
            ' No later branch matches "36" or "68", so this fixed sum 35 + 7 = 42, reached by 35 +
            ' 5 = 40 and 40 + 2 = 42, stays as the hint.
            hulp.Visible = True
            hulp.Location = New Point(690, 283)
            hulp.Size = New Size(150, 106)
            hulp.Text = "35 + 7    =    ?  35 + 5    =   40 40 + 2    =   42 35 + 7    =   42"
        ElseIf ((lbTel6.Text = "16") And (fout1.Visible)) Or ((lbTel6.Text = "68") And (fout1.Visible)) Then
            ' This is the subtraction counterpart for lbTel6: 35 - 7 is reached as 35 - 5 = 30 and
            ' then 30 - 2 = 28.
            hulp.Visible = True
            hulp.Location = New Point(690, 283)
            hulp.Size = New Size(150, 106)
            hulp.Text = "35 - 7    =    ?  35 - 5    =   30 30 - 2    =   28 35 - 7    =   28"
        ElseIf (lbTel6.Text = "36") And (fout1.Visible) Or ((lbTel6.Text = "48") And (fout1.Visible)) Then
            ' Here 40 - 8 is worked out through 10 - 8 = 2, and the hint ends at 32.
            hulp.Visible = True
            hulp.Location = New Point(690, 304)
            hulp.Size = New Size(150, 88)
            hulp.Text = "40 - 8    =    ?  10 - 8    =     2 40 - 8    =   32"
        End If

        ' Text block: it only sets hulp.Text and keeps the visibility and position chosen above.
        ' Example: lbTel6 = "21" with fout1 is placed at (265, 208) and then gets the hint that
        ' points to 5 x 4.
        If ((lbTel3.Text = "51") And (fout1.Visible)) Then
            hulp.Text = "Ik verwissel de factoren van plaats ! 4 x 6   wordt   6 x 4"
        ElseIf ((lbTel3.Text = "61") And (fout1.Visible)) Then
            hulp.Text = "Ik verwissel de factoren van plaats ! 7 x 6   wordt   6 x 7"
        ElseIf ((lbTel3.Text = "71") And (fout1.Visible)) Then
            hulp.Text = "Ik verwissel de factoren van plaats ! 3 x 6   wordt   6 x 3"
        ElseIf ((lbTel3.Text = "81") And (fout1.Visible)) Then
            hulp.Text = "Ik verwissel de factoren van plaats ! 8 x 6   wordt   6 x 8"
        ElseIf ((lbTel6.Text = "41") And (fout1.Visible)) Then
            hulp.Text = "Ik verwissel de factoren van plaats ! 8 x 4   wordt   4 x 8"
        ElseIf ((lbTel6.Text = "51") And (fout1.Visible)) Then
            hulp.Text = "Ik verwissel de factoren van plaats ! 3 x 4   wordt   4 x 3"
        ElseIf ((lbTel6.Text = "61") And (fout1.Visible)) Then
            hulp.Text = "Ik verwissel de factoren van plaats ! 7 x 4   wordt   4 x 7"
        ElseIf ((lbTel3.Text = "52") And (fout1.Visible)) Then
            hulp.Text = "4 x 6  wordt  6 x  ... 4"
        ElseIf ((lbTel3.Text = "62") And (fout1.Visible)) Then
            hulp.Text = "7 x 6  wordt  6 x  ... 7"
        ElseIf ((lbTel3.Text = "72") And (fout1.Visible)) Then
            hulp.Text = "3 x 6  wordt  6 x  ... 3"
        ElseIf ((lbTel3.Text = "82") And (fout1.Visible)) Then
            hulp.Text = "8 x 6  wordt  6 x  ... 8"
        ElseIf ((lbTel6.Text = "42") And (fout1.Visible)) Then
            hulp.Text = "8 x 4  wordt  4 x  ... 8"
        ElseIf ((lbTel6.Text = "52") And (fout1.Visible)) Then
            hulp.Text = "3 x 4  wordt  4 x  ... 3"
        ElseIf ((lbTel6.Text = "62") And (fout1.Visible)) Then
            hulp.Text = "7 x 4  wordt  4 x  ... 7"
        ElseIf ((lbTel3.Text = "1") And (fout1.Visible)) Or ((lbTel3.Text = "53") And (fout1.Visible)) Or ((lbTel6.Text = "21") And (fout1.Visible)) Then
            ' Units digit 1 (and 3 in the swap range) point the pupil to the matching inverse from
            ' the table of 5. The same hint text is reused across lbTel3 and lbTel6 codes that
            ' share the factor.
            hulp.Text = "Ik denk aan de omkeringen van de maaltafel van 5 !    Dus : 5 x 4"
        ElseIf ((lbTel3.Text = "11") And (fout1.Visible)) Then
            hulp.Text = "Ik denk aan de omkeringen van de maaltafel van 5 !    Dus : 5 x 6"
        ElseIf ((lbTel3.Text = "21") And (fout1.Visible)) Or ((lbTel3.Text = "83") And (fout1.Visible)) Or ((lbTel6.Text = "31") And (fout1.Visible)) Or ((lbTel6.Text = "43") And (fout1.Visible)) Then
            hulp.Text = "Ik denk aan de omkeringen van de maaltafel van 5 !    Dus : 5 x 8"
        ElseIf ((lbTel3.Text = "31") And (fout1.Visible)) Or ((lbTel3.Text = "63") And (fout1.Visible)) Or ((lbTel6.Text = "11") And (fout1.Visible)) Or ((lbTel6.Text = "63") And (fout1.Visible)) Then
            hulp.Text = "Ik denk aan de omkeringen van de maaltafel van 5 !    Dus : 5 x 7"
        ElseIf ((lbTel3.Text = "41") And (fout1.Visible)) Or ((lbTel3.Text = "73") And (fout1.Visible)) Or ((lbTel6.Text = "1") And (fout1.Visible)) Or ((lbTel6.Text = "53") And (fout1.Visible)) Then
            hulp.Text = "Ik denk aan de omkeringen van de maaltafel van 5 !    Dus : 5 x 3"
        ElseIf ((lbTel3.Text = "2") And (fout1.Visible)) Or ((lbTel3.Text = "54") And (fout1.Visible)) Or ((lbTel6.Text = "22") And (fout1.Visible)) Then
            ' Units digit 2 (4 in the swap range) gives the inverse with its product, for example
            ' 5 x 4 = 4 x 5 = 20.
            hulp.Text = "5 x 4   =   4 x 5    =   20"
        ElseIf ((lbTel3.Text = "12") And (fout1.Visible)) Then
            hulp.Text = "5 x 6   =   6 x 5    =   30"
        ElseIf ((lbTel3.Text = "22") And (fout1.Visible)) Or ((lbTel3.Text = "84") And (fout1.Visible)) Or ((lbTel6.Text = "32") And (fout1.Visible)) Or ((lbTel6.Text = "44") And (fout1.Visible)) Then
            hulp.Text = "5 x 8   =   8 x 5    =   40"
        ElseIf ((lbTel3.Text = "32") And (fout1.Visible)) Or ((lbTel3.Text = "64") And (fout1.Visible)) Or ((lbTel6.Text = "12") And (fout1.Visible)) Or ((lbTel6.Text = "64") And (fout1.Visible)) Then
            hulp.Text = "5 x 7   =   7 x 5    =   35"
        ElseIf ((lbTel3.Text = "42") And (fout1.Visible)) Or ((lbTel3.Text = "74") And (fout1.Visible)) Or ((lbTel6.Text = "2") And (fout1.Visible)) Or ((lbTel6.Text = "54") And (fout1.Visible)) Then
            hulp.Text = "5 x 3   =   3 x 5    =   15"
        ElseIf ((lbTel3.Text = "3") And (fout1.Visible)) Or ((lbTel3.Text = "55") And (fout1.Visible)) Or ((lbTel6.Text = "23") And (fout1.Visible)) Then
            ' Units digit 3 (5 in the swap range) repeats the inverse as an open question, so the
            ' pupil supplies the product.
            hulp.Text = "5 x 4      =      ?"
        ElseIf ((lbTel3.Text = "13") And (fout1.Visible)) Then
            hulp.Text = "5 x 6      =      ?"
        ElseIf ((lbTel3.Text = "23") And (fout1.Visible)) Or ((lbTel3.Text = "85") And (fout1.Visible)) Or ((lbTel6.Text = "33") And (fout1.Visible)) Or ((lbTel6.Text = "45") And (fout1.Visible)) Then
            hulp.Text = "5 x 8      =      ?"
        ElseIf ((lbTel3.Text = "33") And (fout1.Visible)) Or ((lbTel3.Text = "65") And (fout1.Visible)) Or ((lbTel6.Text = "13") And (fout1.Visible)) Or ((lbTel6.Text = "65") And (fout1.Visible)) Then
            hulp.Text = "5 x 7      =      ?"
        ElseIf ((lbTel3.Text = "43") And (fout1.Visible)) Or ((lbTel3.Text = "75") And (fout1.Visible)) Or ((lbTel6.Text = "3") And (fout1.Visible)) Or ((lbTel6.Text = "55") And (fout1.Visible)) Then
            hulp.Text = "5 x 3      =      ?"
        ElseIf ((lbTel3.Text = "5") And (fout1.Visible)) Then
            ' Units digit 5 in the plain range names the group to add (lbTel3) or remove (lbTel6)
            ' to reach the target product.
            hulp.Text = "Ik  zoek   6 x 4 ! Dat is  6 keer 4. Dus groepje van 4 bijdoen."
        ElseIf ((lbTel3.Text = "15") And (fout1.Visible)) Then
            hulp.Text = "Ik  zoek   6 x 6 ! Dat is  6 keer 6. Dus groepje van 6 bijdoen."
        ElseIf ((lbTel3.Text = "25") And (fout1.Visible)) Then
            hulp.Text = "Ik  zoek   6 x 8 ! Dat is  6 keer 8. Dus groepje van 8 bijdoen."
        ElseIf ((lbTel3.Text = "35") And (fout1.Visible)) Then
            hulp.Text = "Ik  zoek   6 x 7 ! Dat is  6 keer 7. Dus groepje van 7 bijdoen."
        ElseIf ((lbTel3.Text = "45") And (fout1.Visible)) Then
            hulp.Text = "Ik  zoek   6 x 3 ! Dat is  6 keer 3. Dus groepje van 3 bijdoen."
        ElseIf ((lbTel6.Text = "5") And (fout1.Visible)) Then
            hulp.Text = "Ik  zoek   4 x 3 ! Dat is  4 keer 3. Dus groepje van 3 afdoen."
        ElseIf ((lbTel6.Text = "15") And (fout1.Visible)) Then
            hulp.Text = "Ik  zoek   4 x 7 ! Dat is  4 keer 7. Dus groepje van 7 afdoen."
        ElseIf ((lbTel6.Text = "25") And (fout1.Visible)) Then
            hulp.Text = "Ik  zoek   4 x 4 ! Dat is  4 keer 4. Dus groepje van 4 afdoen."
        ElseIf ((lbTel6.Text = "35") And (fout1.Visible)) Then
            hulp.Text = "Ik  zoek   4 x 8 ! Dat is  4 keer 8. Dus groepje van 8 afdoen."

        ElseIf ((lbTel3.Text = "57") And (fout1.Visible)) Then
            ' Units digit 7 in the swap range combines the factor swap with the add or remove
            ' step, for example 4 x 6 = 6 x 4, so a group of 4 is added.
            hulp.Text = "Ik zoek 4x6  =  6x4 ! Dat   is    6   keer   4. Dus  groepje  van  4 bijdoen."
        ElseIf ((lbTel3.Text = "67") And (fout1.Visible)) Then
            hulp.Text = "Ik zoek 7x6  =  6x7 ! Dat   is    6   keer   7. Dus  groepje  van  7 bijdoen."
        ElseIf ((lbTel3.Text = "77") And (fout1.Visible)) Then
            hulp.Text = "Ik zoek 3x6  =  6x3 ! Dat   is    6   keer   3. Dus  groepje  van  3 bijdoen."
        ElseIf ((lbTel3.Text = "87") And (fout1.Visible)) Then
            hulp.Text = "Ik zoek 8x6  =  6x8 ! Dat   is    6   keer   8. Dus  groepje  van  8 bijdoen."
        ElseIf ((lbTel6.Text = "47") And (fout1.Visible)) Then
            hulp.Text = "Ik zoek 8x4  =  4x8 ! Dat   is    4   keer   8. Dus  groepje  van  8 afdoen."
        ElseIf ((lbTel6.Text = "57") And (fout1.Visible)) Then
            hulp.Text = "Ik zoek 3x4  =  4x3 ! Dat   is    4   keer   3. Dus  groepje  van  3 afdoen."
        ElseIf ((lbTel6.Text = "67") And (fout1.Visible)) Then
            hulp.Text = "Ik zoek 7x4  =  4x7 ! Dat   is    4   keer   7. Dus  groepje  van  7 afdoen."
        End If

        ' Unlike the blocks above, this test does not need fout1. fac3 and fac4 turn LightYellow
        ' on every tick while a listed code is present, and they stay that colour until the reset
        ' block recolours them LemonChiffon.
        If (((lbTel3.Text = "51") Or (lbTel6.Text = "41") Or (lbTel3.Text = "61") Or (lbTel6.Text = "51") Or _
             (lbTel3.Text = "71") Or (lbTel6.Text = "61") Or (lbTel3.Text = "81") Or (lbTel6.Text = "71") Or _
             (lbTel3.Text = "91") Or (lbTel6.Text = "81"))) Then
            fac3.BackColor = Color.LightYellow
            fac4.BackColor = Color.LightYellow

        End If

    End Sub

End Class
