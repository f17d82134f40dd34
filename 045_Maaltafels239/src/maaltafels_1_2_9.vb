' Runs a multiplication-table exercise form by checking, on every Timer100 tick, the texts and
' visibility of its controls and reacting to them. Ten counter labels, lbTel1 to lbTel10, hold
' step codes as strings. When one of them reads "1+", the tick clears scores, colours and answers,
' loads the exercise that belongs to that counter, and replaces "1+" with "1" so that setup runs
' only once. The hidden flags goedx and foutx mark an answer that has just been judged: the tick
' picks a sound, refreshes the score labels and clears the flag. While fout1 is visible, the codes
' in lbTel3 and lbTel6 decide where the hulp hint box sits and what it says, so they must match,
' character for character, whatever sets them.
Partial Public Class maaltafels_1_2_9
    Inherits System.Windows.Forms.Form

    Private Sub Timer100_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer100.Tick

        ' Layout is forced back to these fixed positions and sizes on every tick, so any move or
        ' resize made elsewhere lasts at most until the next tick.
        evaluatiepanel.Location = (New System.Drawing.Point(10, 30))
        webpanel.Location = (New System.Drawing.Point(10, 0))
        naampanel.Location = (New System.Drawing.Point(0, 0))
        auteurspanel.Location = (New System.Drawing.Point(0, 0))
        lbEv1.Location = (New System.Drawing.Point(599, 2))
        lbEv2.Location = (New System.Drawing.Point(599, 302))
        lbEv3.Location = (New System.Drawing.Point(599, 423))
        lbEv1.Size = (New System.Drawing.Size(379, 300))
        lbEv2.Size = (New System.Drawing.Size(379, 127))
        lbEv3.Size = (New System.Drawing.Size(379, 175))

        ' While the name box is empty, focus is pulled back to it on every tick. The learner
        ' therefore cannot keep focus on another control until a name is typed, and tbNaam.Text is
        ' later spliced into every feedback message.
        If tbNaam.Text = "" Then tbNaam.Focus()

        ' Shared reset that runs whenever any counter holds the "1+" marker, before the
        ' exercise-specific setup below. If several counters hold "1+" at once, this reset runs
        ' again on the next tick, because only the lowest-numbered counter is changed to "1" in
        ' this tick.
        If lbTel1.Text = "1+" Or lbTel2.Text = "1+" Or lbTel3.Text = "1+" Or
            lbTel4.Text = "1+" Or lbTel5.Text = "1+" Or lbTel6.Text = "1+" Or
                            lbTel7.Text = "1+" Or lbTel8.Text = "1+" Or lbTel9.Text = "1+" Or lbTel10.Text = "1+" Then
            ' raad3 is given its error text here but is hidden a few lines below. It only appears
            ' when the foutx branch later sets raad3.Visible.
            raad3.Text = "Fout, " & tbNaam.Text & " !      Probeer opnieuw."
            ' The aan/btAan pair is made visible and the uit/btUit pair is hidden. Further down,
            ' aan.Visible gates whether a sound URL is assigned, so this reset also turns sound
            ' on.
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
            ' fac5 gets focus here, and the lbTel3 and lbTel6 setups focus it again after Panel2
            ' is shown.
            fac5.Focus()
            ' The answer buttons go back to the plain digits 0 to 9 and "x". The table branches
            ' for counters 1, 4 and 7 then overwrite them with multiples, while the digit-answer
            ' branches for counters 2, 5, 8, 9 and 10 keep these digits.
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

            ' All twenty answer labels get the same neutral colours. No per-label state survives a
            ' reset.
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

            fac1.BackColor = Color.LemonChiffon
            fac2.BackColor = Color.LemonChiffon
            fac3.BackColor = Color.LemonChiffon
            fac4.BackColor = Color.LemonChiffon
            ' fac5 gets a different background from the other fac boxes, matching the box that
            ' receives focus in the reset and in the lbTel3 and lbTel6 setups.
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

            ' lb1 is not cleared because it holds the question, which the branches for counters 1,
            ' 2, 4, 5, 7, 8, 9 and 10 assign right after this block. For counters 3 and 6, lb1
            ' keeps whatever text it already had.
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
            ' fac1, fac2 and fac6 keep their text. fac6 is filled with the given factor by the
            ' lbTel3 and lbTel6 setups, for example "5" when the exercise is 3 x 5.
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

            ' All success and error flags are lowered, so a flag left over from the previous
            ' exercise cannot trigger praise, a sound or a score update in the blocks further down
            ' this same tick.
            goed1a.Visible = False
            goed2a.Visible = False
            goed1.Visible = False
            goed2.Visible = False
            fout1.Visible = False

            ' Only the intro prompt raad0 stays visible. raad1, raad2 and raad3 are shown later
            ' only by the success and error branches.
            raad0.Visible = True
            raad1.Visible = False
            raad2.Visible = False
            raad3.Visible = False

            ' The visible score labels and their backing fields are reset together. The score
            ' functions called further down return the values shown after each answer, so both
            ' must start at zero.
            lbGoed.Text = "0"
            lbFout.Text = "0"
            lbTot.Text = "0"
            lbOp.Text = "0"

            Goed = 0
            Fout = 0
            Totaal = 0
            op = 0

            ' The evaluation panel and its three result pictures are hidden, so a new run never
            ' starts on an old verdict.
            evaluatiepanel.Visible = False
            picBlij.Visible = False
            picFier.Visible = False
            picSip.Visible = False

        End If  'fout  1+ ..

        ' Only the first counter holding "1+", checked in order 1 to 10, is set up in this tick.
        ' Its text becomes "1", which keeps both this chain and the reset above from running again
        ' for it.
        If lbTel1.Text = "1+" Then
            lbTel1.Text = "1"
            ' Each setup fills raad0 (the prompt), raad1 and raad2 (the two praise texts), and
            ' raad3 was already set by the reset. The success branches below only toggle the
            ' visibility of these labels.
            raad0.Text = tbNaam.Text & ", ken je de maaltafel van 2 ?   Ook de omkeringen ?"
            raad1.Text = "Juist, " & tbNaam.Text & " !  Lees wat je nu ziet."
            raad2.Text = "Goed, " & tbNaam.Text & " !  Lees wat je nu ziet."
            lbKlik.Text = "Klik op het juiste getal."
            lb1.Text = "9 x 2"


            ' For the table of 2, the buttons show 0 through 20 in steps of 2, so the answer to
            ' lb1 "9 x 2" is a single click on 18.
            Klik0.Text = "0"
            Klik1.Text = "2"
            Klik2.Text = "4"
            Klik3.Text = "6"
            Klik4.Text = "8"
            Klik5.Text = "10"
            Klik6.Text = "12"
            Klik7.Text = "14"
            Klik8.Text = "16"
            Klik9.Text = "18"
            klik10.Text = "20"
            mnInfo.Visible = True
            titel.Visible = False

        ElseIf lbTel2.Text = "1+" Then
            ' Counters 2, 5, 8 and 9 switch to building the answer digit by digit. They keep the
            ' plain digit buttons from the reset and change only the prompts and the question in
            ' lb1.
            lbTel2.Text = "1"

            raad0.Text = tbNaam.Text & ", vorm het juiste antwoord in één of twee keer."
            raad1.Text = "Het eerste cijfer is al goed, " & tbNaam.Text & " !"
            raad2.Text = "Schitterend, " & tbNaam.Text & " !  Doe zo voort."
            lbKlik.Text = "Klik op het juiste cijfer."
            lb1.Text = "7 x 2"

        ElseIf lbTel3.Text = "1+" Then

            ' Counters 3 and 6 swap Panel1 for Panel2. Panel2 is the fill-in layout, with fac
            ' boxes and the worked strategy example in raad1x and raad2x, and it hides the click
            ' prompt.
            lbTel3.Text = "1"
            Panel2.Visible = True
            Panel1.Visible = False
            fac5.Focus()
            raad0.Text = tbNaam.Text & ", vul het vakje met de knipperende cursor in."
            raad1.Text = "Mooi, " & tbNaam.Text & " !  Doe zo voort."
            raad2.Text = "Knap, " & tbNaam.Text & " !  Doe zo voort."
            titel.Text = "Ik doe  een groepje meer."
            ' The worked example adds one group: 2 x 6 = 12, then 12 + 6 = 18, so 3 x 6 = 18. The
            ' learner then solves oef "3 x 5", and fac6 is prefilled with 5.
            raad1x.Text = "3 x 6  =  ?"
            raad2x.Text = "Ik doe  2 x 6  =  6 x 2  =  12               12 + 6  =  18               3 x 6  =  18"
            oef.Text = "3 x 5"
            fac6.Text = "5"
            titel.Visible = True
            Klik.Visible = False
            lbKlik.Visible = False

        ElseIf lbTel4.Text = "1+" Then
            ' Counters 4 and 7 repeat the counter-1 pattern for the tables of 3 and 9. For
            ' example, the buttons run 0, 3 to 30, and the answer to "9 x 3" is 27.
            lbTel4.Text = "1"
            raad0.Text = tbNaam.Text & ", ken je de maaltafel van 3 ?   Ook de omkeringen ?"
            raad1.Text = "Prima, " & tbNaam.Text & " !  Lees wat je nu ziet."
            raad2.Text = "Bravo, " & tbNaam.Text & " !  Lees wat je nu ziet."
            lbKlik.Text = "Klik op het juiste getal."
            lb1.Text = "9 x 3"

            Klik0.Text = "0"
            Klik1.Text = "3"
            Klik2.Text = "6"
            Klik3.Text = "9"
            Klik4.Text = "12"
            Klik5.Text = "15"
            Klik6.Text = "18"
            Klik7.Text = "21"
            Klik8.Text = "24"
            Klik9.Text = "27"
            klik10.Text = "30"

        ElseIf lbTel5.Text = "1+" Then
            lbTel5.Text = "1"

            raad0.Text = tbNaam.Text & ", vorm het juiste antwoord in één of twee keer."
            raad1.Text = "Het eerste cijfer is al goed, " & tbNaam.Text & " !"
            raad2.Text = "Fijn zo, " & tbNaam.Text & " !  Doe zo voort."
            lbKlik.Text = "Klik op het juiste cijfer."
            lb1.Text = "7 x 3"

        ElseIf lbTel6.Text = "1+" Then
            ' Counter 6 mirrors counter 3 but removes a group instead of adding one: 10 x 8 = 80,
            ' then 80 - 8 = 72, so 9 x 8 = 72. The exercise is 9 x 3, with fac6 prefilled with 3.
            lbTel6.Text = "1"
            Panel2.Visible = True
            Panel1.Visible = False
            fac5.Focus()
            raad0.Text = tbNaam.Text & ", vul het vakje met de knipperende cursor in."
            raad1.Text = "Mooi zo, " & tbNaam.Text & " !  Doe zo voort."
            raad2.Text = "Flink zo, " & tbNaam.Text & " !  Doe zo voort."
            titel.Visible = True
            titel.Text = "Ik doe een groepje minder."
            raad1x.Text = "9 x 8  =  ?"
            raad2x.Text = "Ik doe  10 x 8  =  8 x 10  =  80               80 - 8  =  72               9 x 8  =  72"
            oef.Text = "9 x 3"
            fac6.Text = "3"
            Klik.Visible = False
            lbKlik.Visible = False

        ElseIf lbTel7.Text = "1+" Then
            lbTel7.Text = "1"
            raad0.Text = tbNaam.Text & ", ken je de maaltafel van 9 ?   Ook de omkeringen ?"
            raad1.Text = "Proficiat, " & tbNaam.Text & " !  Lees wat je nu ziet."
            raad2.Text = "Prachtig, " & tbNaam.Text & " !  Lees wat je nu ziet."
            lbKlik.Text = "Klik op het juiste getal."
            lb1.Text = "9 x 9"

            Klik0.Text = "0"
            Klik1.Text = "9"
            Klik2.Text = "18"
            Klik3.Text = "27"
            Klik4.Text = "36"
            Klik5.Text = "45"
            Klik6.Text = "54"
            Klik7.Text = "63"
            Klik8.Text = "72"
            Klik9.Text = "81"
            klik10.Text = "90"

        ElseIf lbTel8.Text = "1+" Then
            lbTel8.Text = "1"

            raad0.Text = tbNaam.Text & ", vorm het juiste antwoord in één of twee keer."
            raad1.Text = "Het eerste cijfer is al goed, " & tbNaam.Text & " !"
            raad2.Text = "Prachtig, " & tbNaam.Text & " !  Doe zo voort."
            lbKlik.Text = "Klik op het juiste cijfer."
            lb1.Text = "8 x 9"

        ElseIf lbTel9.Text = "1+" Then
            lbTel9.Text = "1"

            raad0.Text = tbNaam.Text & ", vorm het juiste antwoord in één of twee keer."
            raad1.Text = "Het eerste cijfer is al goed, " & tbNaam.Text & " !"
            raad2.Text = "Uitstekend, " & tbNaam.Text & " !  Doe zo voort."
            lbKlik.Text = "Klik op het juiste cijfer."
            lb1.Text = "9 x 2"

        ElseIf lbTel10.Text = "1+" Then
            ' Counter 10 asks for a missing factor ("18 = ? x 2"). The answer is the digit 9 on
            ' the plain digit buttons.
            lbTel10.Text = "1"

            raad0.Text = tbNaam.Text & ", ken je de maaltafels van 2, 3 en 9 zeer goed ?"
            raad1.Text = "Prima, " & tbNaam.Text & " !  Lees wat je nu ziet."
            raad2.Text = "Bravo, " & tbNaam.Text & " !  Lees wat je nu ziet."
            lbKlik.Text = "Klik op het juiste cijfer."
            lb1.Text = "18 = ? x 2"

        End If

        ' goedx is tested before foutx. If both are visible, the success sound is chosen this
        ' tick, and foutx stays raised so it is handled on a later tick. The sound is only
        ' assigned while aan, the sound-on indicator, is visible.
        If goedx.Visible = True And aan.Visible = True Then
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed4.wav"
        ElseIf foutx.Visible = True And aan.Visible = True Then
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\fout4.wav"
        End If

        ' goedx and foutx act as one-shot flags. Hiding them in the same tick that refreshes the
        ' score labels means each raise updates the displayed scores exactly once.
        If goedx.Visible = True Then
            goedx.Visible = False
            fout1.Visible = False
            hulp.Visible = False
            tb0.Focus()

            ' The displayed scores are taken from the return values of GoedScore, TotaalScore and
            ' OpScore, converted with CStr. The Goed field and the others are not read directly
            ' here.
            lbGoed.Text = CStr(GoedScore())
            lbTot.Text = CStr(TotaalScore())
            lbOp.Text = CStr(OpScore())

        ElseIf foutx.Visible = True Then
            ' On a wrong answer, the error text in raad3 is revealed and every praise flag and
            ' praise label is hidden, so praise from an earlier answer cannot show next to the
            ' error.
            raad3.Visible = True
            foutx.Visible = False

            goed1a.Visible = False
            goed2a.Visible = False
            goed1.Visible = False
            goed2.Visible = False

            raad1.Visible = False
            raad2.Visible = False

            lbFout.Text = CStr(FoutScore())

            lbTot.Text = CStr(TotaalScore())
            lbOp.Text = CStr(OpScore())

        End If

        ' goed1 and goed2 show praise and the KlikX control. goed1a and goed2a show the same
        ' praise but hide hulp instead. All four start Timer1500, and the tick leaves these flags
        ' raised.
        If goed1.Visible = True Then
            raad1.Visible = True
            raad2.Visible = False
            raad3.Visible = False
            fout1.Visible = False
            KlikX.Visible = True
            Timer1500.Enabled = True

        ElseIf goed2.Visible = True Then
            raad1.Visible = False
            raad2.Visible = True
            raad3.Visible = False
            KlikX.Visible = True
            Timer1500.Enabled = True

        ElseIf goed1a.Visible = True Then
            raad1.Visible = True
            raad2.Visible = False
            raad3.Visible = False
            hulp.Visible = False
            Timer1500.Enabled = True

        ElseIf goed2a.Visible = True Then
            raad1.Visible = False
            raad2.Visible = True
            raad3.Visible = False
            hulp.Visible = False
            Timer1500.Enabled = True

        End If

        ' VB's And binds tighter than Or, so this reads (fout1 and lbTel3 not "0") or (fout1 and
        ' lbTel6 not "0"). Both And and Or evaluate both sides, and the later block can overwrite
        ' this text.
        If fout1.Visible = True And lbTel3.Text <> "0" Or fout1.Visible = True And lbTel6.Text <> "0" Then
            raad3.Text = "   Fout, " & tbNaam.Text & " !   Kijk naar het donkerblauwe vak."
        End If


        ' Code "51" in either counter opens the extra fill-in boxes and moves focus to fac3. This
        ' check does not look at fout1, so it applies to every tick in which the code is 51.
        If lbTel3.Text = "51" Or lbTel6.Text = "51" Then
            weet.Visible = True
            is1.Visible = True
            Panel2a1.Visible = True
            Panel2a4.Visible = True
            fac3.Focus()
        End If

        ' The final error wording depends on the code. The listed codes get "Verbeter je fout"
        ' (correct your mistake). Any other nonzero code with fout1 visible gets the dark-blue-box
        ' message. Because this assignment comes after the one above, it decides what raad3
        ' finally shows.
        If lbTel3.Text = "6" And fout1.Visible = True Or lbTel3.Text = "16" And fout1.Visible = True Or lbTel3.Text = "46" And fout1.Visible = True Or lbTel3.Text = "7" And fout1.Visible = True Or lbTel3.Text = "17" And fout1.Visible = True Or lbTel3.Text = "27" And fout1.Visible = True Or lbTel3.Text = "37" And fout1.Visible = True Or lbTel3.Text = "47" And fout1.Visible = True Or lbTel3.Text = "58" And fout1.Visible = True Or lbTel3.Text = "78" And fout1.Visible = True Or lbTel3.Text = "59" And fout1.Visible = True Or lbTel3.Text = "69" And fout1.Visible = True Or lbTel3.Text = "79" And fout1.Visible = True Or lbTel3.Text = "89" And fout1.Visible = True Or lbTel6.Text = "6" And fout1.Visible = True Or lbTel6.Text = "16" And fout1.Visible = True Or lbTel6.Text = "26" And fout1.Visible = True Or lbTel6.Text = "36" And fout1.Visible = True Or lbTel6.Text = "48" And fout1.Visible = True Or lbTel6.Text = "58" And fout1.Visible = True Or lbTel6.Text = "68" And fout1.Visible = True Or lbTel6.Text = "7" And fout1.Visible = True Or lbTel6.Text = "17" And fout1.Visible = True Or lbTel6.Text = "27" And fout1.Visible = True Or lbTel6.Text = "37" And fout1.Visible = True Or lbTel6.Text = "49" And fout1.Visible = True Or lbTel6.Text = "59" And fout1.Visible = True Or lbTel6.Text = "69" And fout1.Visible = True Then
            raad3.Text = "  Fout, " & tbNaam.Text & " !   Verbeter je fout."

        ElseIf fout1.Visible = True And lbTel3.Text <> "0" Or fout1.Visible = True And lbTel6.Text <> "0" Then
            raad3.Text = "  Fout, " & tbNaam.Text & " !   Kijk naar het donkerblauwe vak."

        End If


        ' Where hulp appears depends on which code group matches. Each group pairs codes from
        ' lbTel3 with matching codes from lbTel6. For example, lbTel3 "52" or lbTel6 "42" places a
        ' 200 by 40 box at (711, 186).
        If lbTel3.Text = "51" And fout1.Visible = True Or lbTel3.Text = "61" And fout1.Visible = True Or lbTel3.Text = "71" And fout1.Visible = True Or lbTel3.Text = "81" And fout1.Visible = True Or lbTel6.Text = "41" And fout1.Visible = True Or lbTel6.Text = "51" And fout1.Visible = True Or lbTel6.Text = "61" And fout1.Visible = True Then


            hulp.Visible = True
            hulp.Location = (New System.Drawing.Point(690, 165))
            hulp.Size = (New System.Drawing.Size(246, 63))

        ElseIf lbTel3.Text = "52" And fout1.Visible = True Or lbTel3.Text = "62" And fout1.Visible = True Or lbTel3.Text = "72" And fout1.Visible = True Or lbTel3.Text = "82" And fout1.Visible = True Or lbTel6.Text = "42" And fout1.Visible = True Or lbTel6.Text = "52" And fout1.Visible = True Or lbTel6.Text = "62" And fout1.Visible = True Then

            hulp.Visible = True
            hulp.Location = (New System.Drawing.Point(711, 186))
            hulp.Size = (New System.Drawing.Size(200, 40))

        ElseIf lbTel3.Text = "1" And fout1.Visible = True Or lbTel3.Text = "11" And fout1.Visible = True Or lbTel3.Text = "21" And fout1.Visible = True Or lbTel3.Text = "31" And fout1.Visible = True Or lbTel3.Text = "41" And fout1.Visible = True Or lbTel3.Text = "53" And fout1.Visible = True Or lbTel3.Text = "63" And fout1.Visible = True Or lbTel3.Text = "73" And fout1.Visible = True Or lbTel3.Text = "83" And fout1.Visible = True Or lbTel6.Text = "1" And fout1.Visible = True Or lbTel6.Text = "11" And fout1.Visible = True Or lbTel6.Text = "21" And fout1.Visible = True Or lbTel6.Text = "31" And fout1.Visible = True Or lbTel6.Text = "43" And fout1.Visible = True Or lbTel6.Text = "53" And fout1.Visible = True Or lbTel6.Text = "63" And fout1.Visible = True Then

            hulp.Visible = True
            hulp.Location = (New System.Drawing.Point(265, 208))
            hulp.Size = (New System.Drawing.Size(161, 100))


        ElseIf lbTel3.Text = "2" And fout1.Visible = True Or lbTel3.Text = "12" And fout1.Visible = True Or lbTel3.Text = "22" And fout1.Visible = True Or lbTel3.Text = "32" And fout1.Visible = True Or lbTel3.Text = "42" And fout1.Visible = True Or lbTel3.Text = "54" And fout1.Visible = True Or lbTel3.Text = "64" And fout1.Visible = True Or lbTel3.Text = "74" And fout1.Visible = True Or lbTel3.Text = "84" And fout1.Visible = True Or lbTel6.Text = "2" And fout1.Visible = True Or lbTel6.Text = "12" And fout1.Visible = True Or lbTel6.Text = "22" And fout1.Visible = True Or lbTel6.Text = "32" And fout1.Visible = True Or lbTel6.Text = "44" And fout1.Visible = True Or lbTel6.Text = "54" And fout1.Visible = True Or lbTel6.Text = "64" And fout1.Visible = True Then

            hulp.Visible = True
            hulp.Location = (New System.Drawing.Point(662, 273))
            hulp.Size = (New System.Drawing.Size(205, 35))


        ElseIf lbTel3.Text = "3" And fout1.Visible = True Or lbTel3.Text = "13" And fout1.Visible = True Or lbTel3.Text = "23" And fout1.Visible = True Or lbTel3.Text = "33" And fout1.Visible = True Or lbTel3.Text = "43" And fout1.Visible = True Or lbTel3.Text = "55" And fout1.Visible = True Or lbTel3.Text = "65" And fout1.Visible = True Or lbTel3.Text = "75" And fout1.Visible = True Or lbTel3.Text = "85" And fout1.Visible = True Or lbTel6.Text = "3" And fout1.Visible = True Or lbTel6.Text = "13" And fout1.Visible = True Or lbTel6.Text = "23" And fout1.Visible = True Or lbTel6.Text = "33" And fout1.Visible = True Or lbTel6.Text = "45" And fout1.Visible = True Or lbTel6.Text = "55" And fout1.Visible = True Or lbTel6.Text = "65" And fout1.Visible = True Then

            hulp.Visible = True
            hulp.Location = (New System.Drawing.Point(267, 353))
            hulp.Size = (New System.Drawing.Size(152, 35))


        ElseIf lbTel3.Text = "4" And fout1.Visible = True Or lbTel3.Text = "14" And fout1.Visible = True Or lbTel3.Text = "24" And fout1.Visible = True Or lbTel3.Text = "34" And fout1.Visible = True Or lbTel3.Text = "44" And fout1.Visible = True Or lbTel3.Text = "56" And fout1.Visible = True Or lbTel3.Text = "66" And fout1.Visible = True Or lbTel3.Text = "76" And fout1.Visible = True Or lbTel3.Text = "86" And fout1.Visible = True Then

            ' Codes 4, 14 and so on get the same box for both exercises, but the wording differs.
            ' lbTel3 codes explain that a plus sign is needed (add a group), and lbTel6 codes, in
            ' the next branch, explain that a minus sign is needed (remove a group).
            hulp.Visible = True
            hulp.Location = (New System.Drawing.Point(256, 300))
            hulp.Size = (New System.Drawing.Size(168, 90))
            hulp.Text = "Ik moet een groepje bijdoen ! Dus :  plusteken."

        ElseIf lbTel6.Text = "4" And fout1.Visible = True Or lbTel6.Text = "14" And fout1.Visible = True Or lbTel6.Text = "24" And fout1.Visible = True Or lbTel6.Text = "34" And fout1.Visible = True Or lbTel6.Text = "46" And fout1.Visible = True Or lbTel6.Text = "56" And fout1.Visible = True Or lbTel6.Text = "66" And fout1.Visible = True Then

            hulp.Visible = True
            hulp.Location = (New System.Drawing.Point(256, 300))
            hulp.Size = (New System.Drawing.Size(168, 90))
            hulp.Text = "Ik moet een groepje afdoen ! Dus :  minteken."

        ElseIf lbTel3.Text = "5" And fout1.Visible = True Or lbTel3.Text = "15" And fout1.Visible = True Or lbTel3.Text = "25" And fout1.Visible = True Or lbTel3.Text = "35" And fout1.Visible = True Or lbTel3.Text = "45" And fout1.Visible = True Or lbTel6.Text = "5" And fout1.Visible = True Or lbTel6.Text = "15" And fout1.Visible = True Or lbTel6.Text = "25" And fout1.Visible = True Or lbTel6.Text = "35" And fout1.Visible = True Then


            hulp.Visible = True
            hulp.Location = (New System.Drawing.Point(264, 288))
            hulp.Size = (New System.Drawing.Size(158, 99))

        ElseIf lbTel3.Text = "57" And fout1.Visible = True Or lbTel3.Text = "67" And fout1.Visible = True Or lbTel3.Text = "77" And fout1.Visible = True Or lbTel3.Text = "87" And fout1.Visible = True Or lbTel6.Text = "47" And fout1.Visible = True Or lbTel6.Text = "57" And fout1.Visible = True Or lbTel6.Text = "67" And fout1.Visible = True Then

            hulp.Visible = True
            hulp.Location = (New System.Drawing.Point(244, 283))
            hulp.Size = (New System.Drawing.Size(200, 104))

        ElseIf lbTel3.Text = "26" And fout1.Visible = True Or lbTel3.Text = "88" And fout1.Visible = True Then

            ' Codes 26 and 88 of lbTel3 get a worked addition that makes ten first, 16 + 4 = 20
            ' and then 20 + 4 = 24. This is the only place that text is set, because the text
            ' chain below has no entry for these codes.
            hulp.Visible = True
            hulp.Location = (New System.Drawing.Point(690, 283))
            hulp.Size = (New System.Drawing.Size(150, 106))
            hulp.Text = "16 + 8    =    ?  16 + 4    =   20 20 + 4    =   24 16 + 8    =   24"

        ElseIf lbTel3.Text = "36" And fout1.Visible = True Or lbTel3.Text = "68" And fout1.Visible = True Then

            hulp.Visible = True
            hulp.Location = (New System.Drawing.Point(690, 283))
            hulp.Size = (New System.Drawing.Size(150, 106))
            hulp.Text = "14 + 7    =    ?  14 + 6    =   20 20 + 1    =   21 14 + 7    =   21"
        End If

        'verwisselen van plaats
        If lbTel3.Text = "51" And fout1.Visible = True Then

            ' This second chain sets only the hint text. The box position and size come from the
            ' chain above. For example, lbTel3 "61" with fout1 visible places hulp at (690, 165),
            ' size 246 by 63, and this chain sets the swap-factors text "7 x 3 wordt 3 x 7".
            hulp.Text = "Ik verwissel de factoren van plaats ! 4 x 3   wordt   3 x 4"

        ElseIf lbTel3.Text = "61" And fout1.Visible = True Then

            hulp.Text = "Ik verwissel de factoren van plaats ! 7 x 3   wordt   3 x 7"

        ElseIf lbTel3.Text = "71" And fout1.Visible = True Then

            hulp.Text = "Ik verwissel de factoren van plaats ! 5 x 3   wordt   3 x 5"

        ElseIf lbTel3.Text = "81" And fout1.Visible = True Then

            hulp.Text = "Ik verwissel de factoren van plaats ! 8 x 3   wordt   3 x 8"

        ElseIf lbTel6.Text = "41" And fout1.Visible = True Then

            hulp.Text = "Ik verwissel de factoren van plaats ! 8 x 9   wordt   9 x 8"

        ElseIf lbTel6.Text = "51" And fout1.Visible = True Then

            hulp.Text = "Ik verwissel de factoren van plaats ! 3 x 9   wordt   9 x 3"

        ElseIf lbTel6.Text = "61" And fout1.Visible = True Then

            hulp.Text = "Ik verwissel de factoren van plaats ! 7 x 9   wordt   9 x 7"


        ElseIf lbTel3.Text = "52" And fout1.Visible = True Then

            ' The *2 codes shorten the swap hint to a fill-in prompt. For example, "4 x 3 wordt 3
            ' x ... 4" leaves only the second factor to recall.
            hulp.Text = "4 x 3  wordt  3 x  ... 4"

        ElseIf lbTel3.Text = "62" And fout1.Visible = True Then

            hulp.Text = "7 x 3  wordt  3 x  ... 7"

        ElseIf lbTel3.Text = "72" And fout1.Visible = True Then

            hulp.Text = "5 x 3  wordt  3 x  ... 5"

        ElseIf lbTel3.Text = "82" And fout1.Visible = True Then

            hulp.Text = "8 x 3  wordt  3 x  ... 8"



        ElseIf lbTel6.Text = "42" And fout1.Visible = True Then

            hulp.Text = "8 x 9  wordt  9 x  ... 8"

        ElseIf lbTel6.Text = "52" And fout1.Visible = True Then

            hulp.Text = "3 x 9  wordt  9 x  ... 3"

        ElseIf lbTel6.Text = "62" And fout1.Visible = True Then

            hulp.Text = "7 x 9  wordt  9 x  ... 7"


            'maaltafel van 2
        ElseIf lbTel3.Text = "1" And fout1.Visible = True _
            Or lbTel3.Text = "73" And fout1.Visible = True Then

            ' lbTel3 hints refer back to the reversed table of 2, and lbTel6 hints to the table of
            ' 10. Some codes share a hint, for example lbTel3 "1" and "73" both point to 2 x 5.
            hulp.Text = "Ik denk aan de omkeringen van de maaltafel van 2 !  Dus : 2 x 5"

        ElseIf lbTel3.Text = "11" And fout1.Visible = True Then

            hulp.Text = "Ik denk aan de omkeringen van de maaltafel van 2 !  Dus : 2 x 6"

        ElseIf lbTel3.Text = "21" And fout1.Visible = True _
            Or lbTel3.Text = "83" And fout1.Visible = True Then

            hulp.Text = "Ik denk aan de omkeringen van de maaltafel van 2 !  Dus : 2 x 8"

        ElseIf lbTel3.Text = "31" And fout1.Visible = True _
            Or lbTel3.Text = "63" And fout1.Visible = True Then

            hulp.Text = "Ik denk aan de omkeringen van de maaltafel van 2 !  Dus : 2 x 7"

        ElseIf lbTel3.Text = "41" And fout1.Visible = True Then

            hulp.Text = "Ik denk aan de omkeringen van de maaltafel van 2 !  Dus : 2 x 3"


        ElseIf lbTel3.Text = "53" And fout1.Visible = True Then

            hulp.Text = "Ik denk aan de omkeringen van de maaltafel van 2 !  Dus : 2 x 4"

        ElseIf lbTel6.Text = "1" And fout1.Visible = True _
            Or lbTel6.Text = "53" And fout1.Visible = True Then

            ' For the group-removal exercise, the starting product comes from the table of 10. For
            ' example, 9 x 3 starts from 10 x 3, hence "10 x 3".
            hulp.Text = "Ik denk aan de omkeringen van de maaltafel van 10 !  Dus : 10 x 3"

        ElseIf lbTel6.Text = "11" And fout1.Visible = True _
            Or lbTel6.Text = "63" And fout1.Visible = True Then

            hulp.Text = "Ik denk aan de omkeringen van de maaltafel van 10 !  Dus : 10 x 7"

        ElseIf lbTel6.Text = "21" And fout1.Visible = True Then

            hulp.Text = "Ik denk aan de omkeringen van de maaltafel van 10 !  Dus : 10 x 4"


        ElseIf lbTel6.Text = "31" And fout1.Visible = True _
            Or lbTel6.Text = "43" And fout1.Visible = True Then

            hulp.Text = "Ik denk aan de omkeringen van de maaltafel van 10 !  Dus : 10 x 8"

            'resultaat van de maaltafel van 2
        ElseIf lbTel3.Text = "2" And fout1.Visible = True _
            Or lbTel3.Text = "74" And fout1.Visible = True Then

            ' The *2 and *4 codes in these groups reveal the product itself, for example 2 x 5 = 5
            ' x 2 = 10. The *3 and *5 codes further down only restate the product as an open
            ' question.
            hulp.Text = "2 x 5   =   5 x 2    =   10"

        ElseIf lbTel3.Text = "12" And fout1.Visible = True Then

            hulp.Text = "2 x 6   =   6 x 2    =   12"

        ElseIf lbTel3.Text = "22" And fout1.Visible = True _
            Or lbTel3.Text = "84" And fout1.Visible = True Then

            hulp.Text = "2 x 8   =   8 x 2    =   16"

        ElseIf lbTel3.Text = "32" And fout1.Visible = True _
            Or lbTel3.Text = "64" And fout1.Visible = True Then

            hulp.Text = "2 x 7   =   7 x 2    =   14"

        ElseIf lbTel3.Text = "42" And fout1.Visible = True Then

            hulp.Text = "2 x 3   =   3 x 2    =   6"

        ElseIf lbTel3.Text = "54" And fout1.Visible = True Then

            hulp.Text = "2 x 4   =   4 x 2    =   8"

            'resultaat van de maaltafel van 10
        ElseIf lbTel6.Text = "2" And fout1.Visible = True _
            Or lbTel6.Text = "54" And fout1.Visible = True Then

            hulp.Text = "10 x 3  =  3 x 10   =  30"

        ElseIf lbTel6.Text = "12" And fout1.Visible = True _
            Or lbTel6.Text = "64" And fout1.Visible = True Then

            hulp.Text = "10 x 7  =  7 x 10   =  70"

        ElseIf lbTel6.Text = "22" And fout1.Visible = True Then

            hulp.Text = "10 x 4  =  4 x 10   =  40"


        ElseIf lbTel6.Text = "32" And fout1.Visible = True _
            Or lbTel6.Text = "44" And fout1.Visible = True Then

            hulp.Text = "10 x 8  =  8 x 10   =  80"

        ElseIf lbTel3.Text = "3" And fout1.Visible = True _
            Or lbTel3.Text = "75" And fout1.Visible = True Then

            ' These prompts leave the product blank, for example "2 x 5 = ?". The learner recalls
            ' the value instead of reading it.
            hulp.Text = "2 x 5      =      ?"

        ElseIf lbTel3.Text = "13" And fout1.Visible = True Then

            hulp.Text = "2 x 6      =      ?"

        ElseIf lbTel3.Text = "23" And fout1.Visible = True _
             Or lbTel3.Text = "85" And fout1.Visible = True Then

            hulp.Text = "2 x 8      =      ?"

        ElseIf lbTel3.Text = "33" And fout1.Visible = True _
             Or lbTel3.Text = "65" And fout1.Visible = True Then

            hulp.Text = "2 x 7      =      ?"

        ElseIf lbTel3.Text = "43" And fout1.Visible = True Then

            hulp.Text = "2 x 3      =      ?"

        ElseIf lbTel3.Text = "55" And fout1.Visible = True Then

            hulp.Text = "2 x 4      =      ?"


        ElseIf lbTel6.Text = "3" And fout1.Visible = True _
            Or lbTel6.Text = "55" And fout1.Visible = True Then

            hulp.Text = "3 x 10     =     ?"

        ElseIf lbTel6.Text = "13" And fout1.Visible = True _
             Or lbTel6.Text = "65" And fout1.Visible = True Then

            hulp.Text = "7 x 10     =     ?"

        ElseIf lbTel6.Text = "23" And fout1.Visible = True Then

            hulp.Text = "4 x 10     =     ?"

        ElseIf lbTel6.Text = "33" And fout1.Visible = True _
             Or lbTel6.Text = "45" And fout1.Visible = True Then

            hulp.Text = "8 x 10     =     ?"

        ElseIf lbTel3.Text = "5" And fout1.Visible = True Then

            ' Codes ending in 5 for lbTel3 name the target product and say to add one group. For
            ' example, code "5" targets 3 x 5, adding a group of 5 to 2 x 5.
            hulp.Text = "Ik  zoek   3 x 5 ! Dat is 3 keer  5. Dus groepje van 5 bijdoen."

        ElseIf lbTel3.Text = "15" And fout1.Visible = True Then

            hulp.Text = "Ik  zoek   3 x 6 ! Dat is 3 keer  6  Dus groepje van 6 bijdoen."

        ElseIf lbTel3.Text = "25" And fout1.Visible = True Then

            hulp.Text = "Ik  zoek   3 x 8 ! Dat is 3 keer  8  Dus groepje van 8 bijdoen."

        ElseIf lbTel3.Text = "35" And fout1.Visible = True Then

            hulp.Text = "Ik  zoek   3 x 7 ! Dat is 3 keer  7  Dus groepje van 7 bijdoen."

        ElseIf lbTel3.Text = "45" And fout1.Visible = True Then

            hulp.Text = "Ik  zoek   3 x 3 ! Dat is 3 keer  3  Dus groepje van 3 bijdoen."

        ElseIf lbTel6.Text = "5" And fout1.Visible = True Then

            ' lbTel6 codes 5 to 35 name the target and say to remove one group. For example, 9 x 3
            ' is 10 x 3 minus a group of 3, which is 30 - 3 = 27.
            hulp.Text = "Ik  zoek   9 x 3 ! Dat is 9 keer  3  Dus groepje van 3 afdoen."

        ElseIf lbTel6.Text = "15" And fout1.Visible = True Then

            hulp.Text = "Ik  zoek   9 x 7 ! Dat is 9 keer  7  Dus groepje van 7 afdoen."

        ElseIf lbTel6.Text = "25" And fout1.Visible = True Then

            hulp.Text = "Ik  zoek   9 x 4 ! Dat is 9 keer  4  Dus groepje van 4 afdoen."

        ElseIf lbTel6.Text = "35" And fout1.Visible = True Then

            hulp.Text = "Ik  zoek   9 x 8 ! Dat is 9 keer  8  Dus groepje van 8 afdoen."

        ElseIf lbTel3.Text = "57" And fout1.Visible = True Then

            ' The *7 codes combine a swap of factors with the group step. For example, 4x3 is
            ' rewritten as 3x4, and then one group of 4 is added.
            hulp.Text = "Ik zoek 4x3  =  3x4 ! Dat   is    3   keer   4. Dus  groepje  van  4 bijdoen."

        ElseIf lbTel3.Text = "67" And fout1.Visible = True Then

            hulp.Text = "Ik zoek 7x3  =  3x7 ! Dat   is    3   keer   7. Dus  groepje  van  7 bijdoen."

        ElseIf lbTel3.Text = "77" And fout1.Visible = True Then

            hulp.Text = "Ik zoek 5x3  =  3x5 ! Dat   is    3   keer   5. Dus  groepje  van  5 bijdoen."

        ElseIf lbTel3.Text = "87" And fout1.Visible = True Then

            hulp.Text = "Ik zoek 8x3  =  3x8 ! Dat   is    3   keer   8  Dus  groepje  van  8 bijdoen."


        ElseIf lbTel6.Text = "47" And fout1.Visible = True Then

            hulp.Text = "Ik zoek 8x9  =  9x8 ! Dat   is    9   keer   8. Dus  groepje  van  8 afdoen."

        ElseIf lbTel6.Text = "57" And fout1.Visible = True Then

            hulp.Text = "Ik zoek 3x9  =  9x3 ! Dat   is    9   keer   3. Dus  groepje  van  3 afdoen."

        ElseIf lbTel6.Text = "67" And fout1.Visible = True Then

            hulp.Text = "Ik zoek 7x9  =  9x7 ! Dat   is    9   keer   7. Dus  groepje  van  7 afdoen."

        End If

        ' These codes light up fac3 and fac4 whether fout1 is visible or not. The list includes
        ' lbTel3 "91" and lbTel6 "71" and "81", which none of the hint chains above test.
        If lbTel3.Text = "51" Or lbTel6.Text = "41" Or lbTel3.Text = "61" Or lbTel6.Text = "51" Or
        lbTel3.Text = "71" Or lbTel6.Text = "61" Or lbTel3.Text = "81" Or lbTel6.Text = "71" Or
        lbTel3.Text = "91" Or lbTel6.Text = "81" Then

            ' The highlight is only ever switched on here. fac3 and fac4 go back to LemonChiffon
            ' only through the "1+" reset at the top of this handler.
            fac3.BackColor = Color.LightYellow
            fac4.BackColor = Color.LightYellow
        End If

    End Sub


End Class
