' Runs a ten-step beginning-letter exercise from a single timer tick. Each tick re-places the
' panels and evaluation boxes, then treats the counter labels lbTel1 to lbTel10 as a state machine
' in which "1+" means "load this step". Loading first resets scores, feedback pictures and answer
' fields, then fills in the word, its eight rest fragments and eight letter choices for the first
' counter holding "1+". goedx and foutx act as one-shot signals set elsewhere: this tick plays the
' matching sound, updates the score labels and hides the signal. Finally, whichever of goed1 to
' goed4 is visible picks the praise text and starts Timer2000 or Timer8000.
Imports System.Data.SqlServerCe
Partial Public Class structuurreeksen_lat
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on every Timer100 tick, so all layout and state checks below repeat continuously.
    ''' Anything shown or hidden here is reapplied on the next tick until the state labels change.
    ''' </summary>
    Private Sub Timer100_Tick(sender As Object, e As EventArgs) Handles Timer100.Tick

        'Te vroeg, dubbel wordt zichtbaar.
        evaluatiepanel.Location = New Point(10, 30)

        ' Fixed coordinates are reapplied every tick, so moving these panels from other code has
        ' no lasting effect.
        webpanel.Location = New Point(10, 0)
        naampanel.Location = New Point(0, 0)
        auteurspanel.Location = New Point(0, 0)

        ' The three evaluation boxes stack at x 599. lbEv1 spans y 2 to 302, and lbEv2 runs from
        ' 302 to 429, overlapping lbEv3, which runs from 423 to 598.
        lbEv1.Location = New Point(599, 2)
        lbEv2.Location = New Point(599, 302)
        lbEv3.Location = New Point(599, 423)

        lbEv1.Size = New Size(379, 300)
        lbEv2.Size = New Size(379, 127)
        lbEv3.Size = New Size(379, 175)

        ' The name is inserted into every prompt below, so focus is kept on the name box while it
        ' is empty.
        If tbNaam.Text = "" Then tbNaam.Focus()

        'Alles werd op (1+) gezet, oefening wordt opnieuw gestart.
        If lbTel1.Text = "1+" Or lbTel2.Text = "1+" Or lbTel3.Text = "1+" Or lbTel4.Text = "1+" Or lbTel5.Text = "1+" _
        Or lbTel6.Text = "1+" Or lbTel7.Text = "1+" Or lbTel8.Text = "1+" Or lbTel9.Text = "1+" Or lbTel10.Text = "1+" Then

            ' The reset runs before the step loader below, so the loader's texts overwrite the
            ' cleared fields and not the reverse. Sound is switched back on here, and the sound
            ' check further down reads a visible aan as sound enabled.
            btAan.Visible = True : aan.Visible = True
            btUit.Visible = False : uit.Visible = False

            ' Audio is hidden for every step here, and steps 6 to 10 show Panel2 and the player
            ' again in their own branch.
            Panel1.Visible = True : audio.Visible = False : mnAudio.Visible = False

            woord.Text = ""
            ' raad3 is the retry text shown after a wrong answer. It is built here with the
            ' current name and stays hidden until a foutx signal shows it.
            raad3.Text = "fout, " & tbNaam.Text & ", kijk naar het ge-le woord en pro-beer nog eens."

            ' Clears any highlight left on the eight letter choices.
            lb1.BackColor = Color.LightCyan
            lb2.BackColor = Color.LightCyan
            lb3.BackColor = Color.LightCyan
            lb4.BackColor = Color.LightCyan
            lb5.BackColor = Color.LightCyan
            lb6.BackColor = Color.LightCyan
            lb7.BackColor = Color.LightCyan
            lb8.BackColor = Color.LightCyan
            mnInfo.Visible = False

            Panel1.Visible = True
            Panel2.Visible = False
            goed1.Visible = False : goed2.Visible = False : goed3.Visible = False : goed4.Visible = False
            fout1.Visible = False
            raad0.Visible = True : raad1.Visible = False : raad2.Visible = False : raad3.Visible = False

            ' Both the labels and the fields Goed, Fout, Totaal and op go to zero, so the display
            ' and the counters start a rerun in step.
            lbGoed.Text = "0" : lbFout.Text = "0"
            lbTot.Text = "0" : lbOp.Text = "0"
            Goed = 0 : Fout = 0 : Totaal = 0 : op = 0
            'Te veel cijfers weg.
            r1.Text = "" : r2.Text = "" : r3.Text = "" : r4.Text = ""
            r5.Text = "" : r6.Text = "" : r7.Text = "" : r8.Text = ""
            b1.Text = "" : b2.Text = "" : b3.Text = "" : b4.Text = ""
            b5.Text = "" : b6.Text = "" : b7.Text = "" : b8.Text = ""

            ' Hides the evaluation panel and the mood pictures, so a restarted exercise shows no
            ' result from the earlier run.
            evaluatiepanel.Visible = False

            picBlij.Visible = False : picFier.Visible = False : picSip.Visible = False

        End If

        ' Only the first counter holding "1+" is loaded, checked from 1 upward. Replacing "1+"
        ' with "1" makes the load happen once, because the next tick no longer matches.
        If lbTel1.Text = "1+" Then
            lbTel1.Text = "1"
            ' The reset hides mnInfo, and only step 1 shows it again.
            mnInfo.Visible = True

            raad0.Text = "be-kijk het woord goed en klik dan op de juis-te be-gin-let-ter, " & tbNaam.Text & " !"
            raad1.Text = "juist, " & tbNaam.Text & " !  doe  zo  voort." : raad2.Text = "goed, " & tbNaam.Text & " !  je  bent  goed  be-zig."

            ' Letters are spaced apart, and r1 to r8 hold the word without its first letter, one
            ' for each letter choice lb1 to lb8. For example, step 1 shows "b a l" with fragments
            ' "a l", and "b" sits in lb3 among the eight letters.
            woord.Text = "b a l"

            r1.Text = "a l" : r2.Text = "a l" : r3.Text = "a l" : r4.Text = "a l"
            r5.Text = "a l" : r6.Text = "a l" : r7.Text = "a l" : r8.Text = "a l"

            lb1.Text = "t" : lb2.Text = "m" : lb3.Text = "b" : lb4.Text = "l"
            lb5.Text = "g" : lb6.Text = "d" : lb7.Text = "z" : lb8.Text = "v"
        ElseIf lbTel2.Text = "1+" Then
            lbTel2.Text = "1"

            raad0.Text = "be-kijk het woord goed en klik dan op de juis-te be-gin-let-ter, " & tbNaam.Text & " !"
            raad1.Text = "knap, " & tbNaam.Text & " !  doe zo voort." : raad2.Text = "mooi, " & tbNaam.Text & " !  je  bent  goed  be-zig."

            woord.Text = "b o k"

            r1.Text = "o k" : r2.Text = "o k" : r3.Text = "o k" : r4.Text = "o k"
            r5.Text = "o k" : r6.Text = "o k" : r7.Text = "o k" : r8.Text = "o k"

            lb1.Text = "g" : lb2.Text = "h" : lb3.Text = "f" : lb4.Text = "k"
            lb5.Text = "d" : lb6.Text = "w" : lb7.Text = "l" : lb8.Text = "b"
        ElseIf lbTel3.Text = "1+" Then
            lbTel3.Text = "1"

            raad0.Text = "be-kijk het woord goed en klik dan op de juis-te be-gin-let-ter, " & tbNaam.Text & " !"
            raad1.Text = "bra-vo, " & tbNaam.Text & " !  doe zo voort." : raad2.Text = "pri-ma, " & tbNaam.Text & " !  je  bent  goed  be-zig."

            woord.Text = "d a n"

            r1.Text = "a n" : r2.Text = "a n" : r3.Text = "a n" : r4.Text = "a n"
            r5.Text = "a n" : r6.Text = "a n" : r7.Text = "a n" : r8.Text = "a n"

            lb1.Text = "f" : lb2.Text = "p" : lb3.Text = "d" : lb4.Text = "v"
            lb5.Text = "k" : lb6.Text = "m" : lb7.Text = "j" : lb8.Text = "w"
        ElseIf lbTel4.Text = "1+" Then
            lbTel4.Text = "1"

            raad0.Text = "be-kijk het woord goed en klik dan op de juis-te be-gin-let-ter, " & tbNaam.Text & " !"
            raad1.Text = "goed zo, " & tbNaam.Text & " !   je bent goed bezig." : raad2.Text = "fijn zo, " & tbNaam.Text & " !   doe zo voort."

            woord.Text = "p e t"

            r1.Text = "e t" : r2.Text = "e t" : r3.Text = "e t" : r4.Text = "e t"
            r5.Text = "e t" : r6.Text = "e t" : r7.Text = "e t" : r8.Text = "e t"

            lb1.Text = "m" : lb2.Text = "s" : lb3.Text = "l" : lb4.Text = "v"
            lb5.Text = "w" : lb6.Text = "z" : lb7.Text = "p" : lb8.Text = "n"
        ElseIf lbTel5.Text = "1+" Then
            lbTel5.Text = "1"

            raad0.Text = "be-kijk het woord goed en klik dan op de juis-te be-gin-let-ter, " & tbNaam.Text & " !"
            raad1.Text = "flink zo, " & tbNaam.Text & " !   je bent goed bezig." : raad2.Text = "zeer goed, " & tbNaam.Text & " !   doe zo voort."

            woord.Text = "b i m"

            r1.Text = "i m" : r2.Text = "i m" : r3.Text = "i m" : r4.Text = "i m"
            ' In this step only r1 to r4 get "i m", while r5 to r8 get "u t". Step 10 repeats the
            ' same split.
            r5.Text = "u t" : r6.Text = "u t" : r7.Text = "u t" : r8.Text = "u t"

            lb1.Text = "t" : lb2.Text = "p" : lb3.Text = "d" : lb4.Text = "b"
            lb5.Text = "w" : lb6.Text = "k" : lb7.Text = "n" : lb8.Text = "h"

        ElseIf lbTel6.Text = "1+" Then
            lbTel6.Text = "1"
            ' Steps 6 to 10 reuse the words of steps 1 to 5 with a sound clip, show the audio
            ' menu, and make raad0 point to the player instead of the word.
            mnAudio.Visible = True

            raad0.Text = "klik  op  de  wit-te  drie-hoek, " & tbNaam.Text & " !"
            raad1.Text = "goed ge-zien, " & tbNaam.Text & " !   je bent goed bezig." : raad2.Text = "knap ge-daan, " & tbNaam.Text & " !   doe zo voort."

            ' The clip file carries the same word as woord.Text. The player becomes visible
            ' together with Panel2.
            audio.URL = "C:\Cyrono-cd\Geluiden\bal.mp3"
            Panel2.Visible = True : audio.Visible = True

            woord.Text = "b a l"

            r1.Text = "a l" : r2.Text = "a l" : r3.Text = "a l" : r4.Text = "a l"
            r5.Text = "a l" : r6.Text = "a l" : r7.Text = "a l" : r8.Text = "a l"

            lb1.Text = "t" : lb2.Text = "m" : lb3.Text = "b" : lb4.Text = "l"
            lb5.Text = "g" : lb6.Text = "d" : lb7.Text = "z" : lb8.Text = "v"

        ElseIf lbTel7.Text = "1+" Then
            lbTel7.Text = "1"
            mnAudio.Visible = True

            raad0.Text = "klik  op  de  wit-te  drie-hoek, " & tbNaam.Text & " !"
            raad1.Text = "knap, " & tbNaam.Text & " !  doe zo voort." : raad2.Text = "mooi, " & tbNaam.Text & " !  je  bent  goed  be-zig."

            ' Here the player is shown before its URL is set, the reverse of steps 6, 8, 9 and 10.
            ' Both happen within the same tick.
            Panel2.Visible = True : audio.Visible = True

            audio.URL = "C:\Cyrono-cd\Geluiden\bok.mp3"

            woord.Text = "b o k"

            r1.Text = "o k" : r2.Text = "o k" : r3.Text = "o k" : r4.Text = "o k"
            r5.Text = "o k" : r6.Text = "o k" : r7.Text = "o k" : r8.Text = "o k"

            lb1.Text = "g" : lb2.Text = "h" : lb3.Text = "f" : lb4.Text = "k"
            lb5.Text = "d" : lb6.Text = "w" : lb7.Text = "l" : lb8.Text = "b"

        ElseIf lbTel8.Text = "1+" Then
            lbTel8.Text = "1"
            mnAudio.Visible = True

            raad0.Text = "klik  op  de  wit-te  drie-hoek, " & tbNaam.Text & " !"
            raad1.Text = "bra-vo, " & tbNaam.Text & " !  doe zo voort." : raad2.Text = "pri-ma, " & tbNaam.Text & " !  je  bent  goed  be-zig."

            audio.URL = "C:\Cyrono-cd\Geluiden\dan.mp3"
            Panel2.Visible = True : audio.Visible = True

            woord.Text = "d a n"

            r1.Text = "a n" : r2.Text = "a n" : r3.Text = "a n" : r4.Text = "a n"
            r5.Text = "a n" : r6.Text = "a n" : r7.Text = "a n" : r8.Text = "a n"

            lb1.Text = "f" : lb2.Text = "p" : lb3.Text = "d" : lb4.Text = "v"
            lb5.Text = "k" : lb6.Text = "m" : lb7.Text = "j" : lb8.Text = "w"

        ElseIf lbTel9.Text = "1+" Then
            lbTel9.Text = "1"
            mnAudio.Visible = True

            raad0.Text = "klik  op  de  wit-te  drie-hoek, " & tbNaam.Text & " !"
            raad1.Text = "goed zo, " & tbNaam.Text & " !   je bent goed bezig." : raad2.Text = "fijn zo, " & tbNaam.Text & " !   doe zo voort."

            audio.URL = "C:\Cyrono-cd\Geluiden\pet.mp3"
            Panel2.Visible = True : audio.Visible = True

            woord.Text = "p e t"

            r1.Text = "e t" : r2.Text = "e t" : r3.Text = "e t" : r4.Text = "e t"
            r5.Text = "e t" : r6.Text = "e t" : r7.Text = "e t" : r8.Text = "e t"

            lb1.Text = "m" : lb2.Text = "s" : lb3.Text = "l" : lb4.Text = "v"
            lb5.Text = "w" : lb6.Text = "z" : lb7.Text = "p" : lb8.Text = "n"
        ElseIf lbTel10.Text = "1+" Then
            lbTel10.Text = "1"
            mnAudio.Visible = True

            raad0.Text = "klik  op  de  wit-te  drie-hoek, " & tbNaam.Text & " !"
            raad1.Text = "flink zo, " & tbNaam.Text & " !   je bent goed bezig." : raad2.Text = "zeer goed, " & tbNaam.Text & " !   doe zo voort."

            audio.URL = "C:\Cyrono-cd\Geluiden\bim.mp3"
            Panel2.Visible = True : audio.Visible = True

            woord.Text = "b i m"

            r1.Text = "i m" : r2.Text = "i m" : r3.Text = "i m" : r4.Text = "i m"
            r5.Text = "u t" : r6.Text = "u t" : r7.Text = "u t" : r8.Text = "u t"

            lb1.Text = "t" : lb2.Text = "p" : lb3.Text = "d" : lb4.Text = "b"
            lb5.Text = "w" : lb6.Text = "k" : lb7.Text = "n" : lb8.Text = "h"

        End If

        ' And binds tighter than Or, so this reads as: goedx visible and at least one of lbTel6 to
        ' lbTel10 not "0". For example, goedx visible with lbTel6 "1" and the rest "0" gives True,
        ' so Panel2 stays shown after a right answer.
        If goedx.Visible = True And Not lbTel6.Text = "0" Or goedx.Visible = True And Not lbTel7.Text = "0" _
        Or goedx.Visible = True And Not lbTel8.Text = "0" Or goedx.Visible = True And Not lbTel9.Text = "0" _
        Or goedx.Visible = True And Not lbTel10.Text = "0" Then

            Panel2.Visible = True

        End If

        ' This must run before goedx and foutx are hidden below; moved after, the signal would
        ' already be gone for this tick. A visible aan means sound is switched on.
        If goedx.Visible = True And aan.Visible = True Then

            audio1.URL = "C:\Cyrono-cd\Geluiden\Media\goed2.wav"

        ElseIf foutx.Visible = True And aan.Visible = True Then

            audio1.URL = "C:\Cyrono-cd\Geluiden\Media\fout2.wav"

        End If

        ' goedx and foutx are hidden right after they are handled, so each signal counts once. The
        ' score texts come from GoedScore, FoutScore, TotaalScore and OpScore.
        If goedx.Visible = True Then

            goedx.Visible = False : fout1.Visible = False

            ' Clears the letter highlight after a right answer.
            lb1.BackColor = Color.LightCyan : lb2.BackColor = Color.LightCyan : lb3.BackColor = Color.LightCyan : lb4.BackColor = Color.LightCyan
            lb5.BackColor = Color.LightCyan : lb6.BackColor = Color.LightCyan : lb7.BackColor = Color.LightCyan : lb8.BackColor = Color.LightCyan

            lbGoed.Text = GoedScore()
            lbTot.Text = TotaalScore()
            lbOp.Text = OpScore()

        ElseIf foutx.Visible = True Then

            ' A wrong answer hides Panel2 and all four praise pictures and shows raad3, the retry
            ' text with the name.
            foutx.Visible = False : Panel2.Visible = False : raad3.Visible = True
            goed1.Visible = False : goed2.Visible = False : goed3.Visible = False : goed4.Visible = False
            lbFout.Text = FoutScore()
            lbTot.Text = TotaalScore()
            lbOp.Text = OpScore()

        End If

        ' goed1 to goed4 are not hidden here, so while one stays visible its branch repeats on
        ' each tick. goed1 shows raad1 and goed2 shows raad2, and both clear the word and start
        ' Timer2000.
        If goed1.Visible = True Then
            raad1.Visible = True : raad2.Visible = False : raad3.Visible = False : audio.Visible = False : woord.Text = ""
            Timer2000.Enabled = True
        ElseIf goed2.Visible = True Then
            raad1.Visible = False : raad2.Visible = True : raad3.Visible = False : audio.Visible = False : woord.Text = ""
            Timer2000.Enabled = True
        ElseIf goed3.Visible = True Or goed4.Visible = True Then
            ' goed3 or goed4 hide all three feedback texts and the player, clear the word, and
            ' start Timer8000 instead of Timer2000.
            raad1.Visible = False : raad2.Visible = False : raad3.Visible = False : audio.Visible = False : woord.Text = ""
            ' Only raad0's text changes here, asking the child to read all words, while raad1 to
            ' raad3 stay hidden.
            raad0.Text = "lees al-le woor-den zo vlug als je kunt, " & tbNaam.Text & " !"
            Timer8000.Enabled = True
        End If

    End Sub

End Class
