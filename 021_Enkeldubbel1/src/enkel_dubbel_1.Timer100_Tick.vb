' Drives an exercise sequence by polling, on each timer tick, flag values kept in control texts
' and visibility rather than in variables. A label among lbTel1 to lbTel8 reading "1+" requests a
' step: the handler first returns answers, colours, counters and panels to a start state, then
' fills in that step's words, prompts and sound and rewrites the flag to "1" so the setup runs
' once. The hidden controls goedx and foutx act as signals of a right or wrong answer: the handler
' assigns the matching sound to audio1 when aan is showing, copies the score fields into their
' labels and clears the signal. goed1 and goed2 then switch on the praise text and Timer2000, and
' a last check moves steps 2, 4 and 6 from "2" to "3" once Totaal equals 20.
Partial Public Class enkel_dubbel_1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on every tick, so each block below must be idempotent or guarded by a flag that it
    ''' changes itself; otherwise the same work would repeat on the next tick.
    ''' </summary>
    Private Sub Timer100_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Timer100.Tick

        ' Positions are forced back on every tick, so any other code that moves these panels is
        ' undone within one tick.
        evaluatiepanel.Location = New Point(10, 30)
        webpanel.Location = New Point(10, 0)
        naampanel.Location = New Point(0, 0)
        auteurspanel.Location = New Point(0, 0)

        ' The three evaluation lists share x = 599 and are stacked vertically; their positions and
        ' sizes are reapplied each tick together with the panels above.
        lbEv1.Location = New Point(599, 2)
        lbEv2.Location = New Point(599, 302)
        lbEv3.Location = New Point(599, 423)

        lbEv1.Size = New Size(379, 300)
        lbEv2.Size = New Size(379, 127)
        lbEv3.Size = New Size(379, 175)

        ' Pulls focus back to the name box on every tick until something is typed, because the
        ' greetings below splice tbNaam.Text into every message.
        If tbNaam.Text = "" Then
            tbNaam.Focus()
        End If

        ' Reset block. It runs whenever any step is requested, before the step's own setup, so
        ' that setup can re-show the panels this block hides. The Or operators evaluate all eight
        ' comparisons, which is harmless here since they only read text.
        If lbTel1.Text = "1+" Or lbTel2.Text = "1+" Or lbTel3.Text = "1+" Or lbTel4.Text = "1+" Or lbTel5.Text = "1+" _
            Or lbTel6.Text = "1+" Or lbTel7.Text = "1+" Or lbTel8.Text = "1+" Then
            ' raad3 and raadx are filled only here, so they carry the name as it was when the last
            ' step started; a name change afterwards is not picked up until the next step.
            raad3.Text = "Fout, " & tbNaam.Text & " !  Probeer opnieuw."
            raadx.Text = "Nee, " & tbNaam.Text & ",   daarop klikte je al."
            ' Reset raad0 to its neutral background and make it the visible prompt further down;
            ' the step branches then overwrite its text.
            raad0.BackColor = Color.LightYellow
            ' aan and btAan showing, with uit and btUit hidden, is the state the sound check near
            ' the end tests through aan.Visible, so a reset turns answer sounds on.
            btAan.Visible = True
            aan.Visible = True
            btUit.Visible = False
            uit.Visible = False
            ' mnInfo stays hidden for every step except step 1, whose branch shows it again.
            mnInfo.Visible = False
            Panel1.Visible = True
            Panel1a.Visible = False
            Panel2.Visible = False
            Panel3.Visible = False
            Panel4.Visible = False
            klikX.Visible = False
            ' lb1.Text is not cleared here; steps 1, 3 and 5 overwrite it, while the other steps
            ' leave whatever it last held.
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
            ' Clear the second column of labels as well as the first, so no answer from the
            ' previous step stays on screen.
            lb1b.Text = ""
            lb2b.Text = ""
            lb3b.Text = ""
            lb4b.Text = ""
            lb5b.Text = ""
            lb6b.Text = ""
            lb7b.Text = ""
            lb8b.Text = ""
            lb9b.Text = ""
            lb10b.Text = ""
            lb11b.Text = ""
            lb12b.Text = ""
            lb13b.Text = ""
            lb14b.Text = ""
            lb15b.Text = ""
            lb16b.Text = ""
            lb17b.Text = ""
            lb18b.Text = ""
            lb19b.Text = ""
            lb20b.Text = ""
            ' Empties all twenty tb*e boxes; step 8 then fills tb3e to tb20e with dashes, leaving
            ' only tb1e and tb2e open.
            tb1e.Text = ""
            tb2e.Text = ""
            tb3e.Text = ""
            tb4e.Text = ""
            tb5e.Text = ""
            tb6e.Text = ""
            tb7e.Text = ""
            tb8e.Text = ""
            tb9e.Text = ""
            tb10e.Text = ""
            tb11e.Text = ""
            tb12e.Text = ""
            tb13e.Text = ""
            tb14e.Text = ""
            tb15e.Text = ""
            tb16e.Text = ""
            tb17e.Text = ""
            tb18e.Text = ""
            tb19e.Text = ""
            tb20e.Text = ""
            ' Restore the default look of all answer cells; step 8 overrides tb1e and tb2e right
            ' after this.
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
            tb1e.BackColor = Color.LemonChiffon
            tb2e.BackColor = Color.LemonChiffon
            tb3e.BackColor = Color.LemonChiffon
            tb4e.BackColor = Color.LemonChiffon
            tb5e.BackColor = Color.LemonChiffon
            tb6e.BackColor = Color.LemonChiffon
            tb7e.BackColor = Color.LemonChiffon
            tb8e.BackColor = Color.LemonChiffon
            tb9e.BackColor = Color.LemonChiffon
            tb10e.BackColor = Color.LemonChiffon
            tb11e.BackColor = Color.LemonChiffon
            tb12e.BackColor = Color.LemonChiffon
            tb13e.BackColor = Color.LemonChiffon
            tb14e.BackColor = Color.LemonChiffon
            tb15e.BackColor = Color.LemonChiffon
            tb16e.BackColor = Color.LemonChiffon
            tb17e.BackColor = Color.LemonChiffon
            tb18e.BackColor = Color.LemonChiffon
            tb19e.BackColor = Color.LemonChiffon
            tb20e.BackColor = Color.LemonChiffon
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
            ' The twenty lb*x word cells get the same default colours; steps 2, 4 and 6 supply
            ' their words.
            lb1x.BackColor = Color.LemonChiffon
            lb2x.BackColor = Color.LemonChiffon
            lb3x.BackColor = Color.LemonChiffon
            lb4x.BackColor = Color.LemonChiffon
            lb5x.BackColor = Color.LemonChiffon
            lb6x.BackColor = Color.LemonChiffon
            lb7x.BackColor = Color.LemonChiffon
            lb8x.BackColor = Color.LemonChiffon
            lb9x.BackColor = Color.LemonChiffon
            lb10x.BackColor = Color.LemonChiffon
            lb11x.BackColor = Color.LemonChiffon
            lb12x.BackColor = Color.LemonChiffon
            lb13x.BackColor = Color.LemonChiffon
            lb14x.BackColor = Color.LemonChiffon
            lb15x.BackColor = Color.LemonChiffon
            lb16x.BackColor = Color.LemonChiffon
            lb17x.BackColor = Color.LemonChiffon
            lb18x.BackColor = Color.LemonChiffon
            lb19x.BackColor = Color.LemonChiffon
            lb20x.BackColor = Color.LemonChiffon
            lb1x.ForeColor = Color.Blue
            lb2x.ForeColor = Color.Blue
            lb3x.ForeColor = Color.Blue
            lb4x.ForeColor = Color.Blue
            lb5x.ForeColor = Color.Blue
            lb6x.ForeColor = Color.Blue
            lb7x.ForeColor = Color.Blue
            lb8x.ForeColor = Color.Blue
            lb9x.ForeColor = Color.Blue
            lb10x.ForeColor = Color.Blue
            lb11x.ForeColor = Color.Blue
            lb12x.ForeColor = Color.Blue
            lb13x.ForeColor = Color.Blue
            lb14x.ForeColor = Color.Blue
            lb15x.ForeColor = Color.Blue
            lb16x.ForeColor = Color.Blue
            lb17x.ForeColor = Color.Blue
            lb18x.ForeColor = Color.Blue
            lb19x.ForeColor = Color.Blue
            lb20x.ForeColor = Color.Blue
            ' Hide every feedback message and show only the raad0 prompt, so a fresh step starts
            ' with no praise or error visible.
            goed1.Visible = False
            goed2.Visible = False
            fout1.Visible = False
            raad0.Visible = True
            raad1.Visible = False
            raad2.Visible = False
            raad3.Visible = False
            ' Score labels and the fields Goed, Fout, Totaal and op are both zeroed; the end of
            ' this handler compares Totaal with 20, so without this the count would carry over
            ' between steps.
            lbGoed.Text = "0"
            lbFout.Text = "0"
            lbTot.Text = "0"
            lbOp.Text = "0"
            ' Fields backing the score labels shown next to them; both are reset together to keep
            ' them in step.
            Goed = 0
            Fout = 0
            Totaal = 0
            op = 0
            ' Closes the evaluation panel and its three pictures so a previous result is not shown
            ' over the new step.
            evaluatiepanel.Visible = False
            picBlij.Visible = False
            picFier.Visible = False
            picSip.Visible = False

        End If

        ' Only one step is set up per tick because of the ElseIf chain. Writing "1" back stops the
        ' branch from re-running next tick. Example: lbTel3 = "1+" resets everything, shows Panel1
        ' and Panel1a, sets the kk/lk hints for the letter a, puts "bestraal" in lb1 and loads its
        ' mp3; on the next tick no label reads "1+", so nothing is redone.
        If lbTel1.Text = "1+" Then
            lbTel1.Text = "1"
            mnInfo.Visible = True
            ' Steps 1, 3 and 5 share this prompt: one word in lb1 with a matching audio file,
            ' answered as a short or long vowel.
            raad0.Text = tbNaam.Text & ", klik rechts op het juiste vak : korte of lange klinker."
            raad1.Text = "Juist, " & tbNaam.Text & " !  Lees wat je nu ziet."
            raad2.Text = "Goed, " & tbNaam.Text & " !  Lees wat je nu ziet."
            Panel1.Visible = True
            lb1.Text = "poten"
            ' The audio file name matches the word placed in lb1, so changing the word means
            ' changing the file too.
            audio.URL = "C:\Cyrono-cd\Geluiden\poten.mp3"

        ElseIf lbTel2.Text = "1+" Then
            lbTel2.Text = "1"
            raad0.Text = tbNaam.Text & ", klik op 10 woorden met een lange klinker."
            raad1.Text = "Mooi, " & tbNaam.Text & " !  Lees wat je nu ziet."
            raad2.Text = "Knap, " & tbNaam.Text & " !  Lees wat je nu ziet."
            Panel2.Visible = True
            ' The word list here mixes pairs that differ only in vowel length, such as
            ' wetten/weten and poten/potten.
            lb1x.Text = "wetten"
            lb2x.Text = "balen"
            lb3x.Text = "reden"
            lb4x.Text = "spelden"
            lb5x.Text = "tonnen"
            lb6x.Text = "poten"
            lb7x.Text = "zakken"
            lb8x.Text = "zaken"
            lb9x.Text = "molen"
            lb10x.Text = "redden"
            lb11x.Text = "stokken"
            lb12x.Text = "ballen"
            lb13x.Text = "spelen"
            lb14x.Text = "mannen"
            lb15x.Text = "tonen"
            lb16x.Text = "balken"
            lb17x.Text = "potten"
            lb18x.Text = "manen"
            lb19x.Text = "stoken"
            lb20x.Text = "weten"

        ElseIf lbTel3.Text = "1+" Then
            lbTel3.Text = "1"
            raad0.Text = tbNaam.Text & ", klik rechts op het juiste vak : korte of lange klinker."
            raad1.Text = "Prima, " & tbNaam.Text & " !  Lees wat je nu ziet."
            raad2.Text = "Bravo, " & tbNaam.Text & " !  Lees wat je nu ziet."
            Panel1.Visible = True
            Panel1a.Visible = True
            ' kk* texts describe the short vowel and lk* texts the long vowel, each with example
            ' words split into syllables.
            kk1.Text = "a klinkt kort"
            kk3.Text = "zak - ken   vas - te"
            lk1.Text = "a klinkt lang"
            lk3.Text = "ge - daan"
            lk4.Text = "a klinkt lang"
            lk6.Text = "va - der"
            lb1.Text = "bestraal"
            audio.URL = "C:\Cyrono-cd\Geluiden\bestraal.mp3"

        ElseIf lbTel4.Text = "1+" Then
            lbTel4.Text = "1"
            raad0.Text = tbNaam.Text & ", klik op 13 woorden met een lange klinker."
            raad1.Text = "Goed zo, " & tbNaam.Text & " !  Lees wat je nu ziet."
            raad2.Text = "Fijn zo, " & tbNaam.Text & " !  Lees wat je nu ziet."
            Panel2.Visible = True
            lb1x.Text = "bestraal"
            lb2x.Text = "knappe"
            lb3x.Text = "namen"
            lb4x.Text = "slapen"
            lb5x.Text = "paardje"
            lb6x.Text = "maanden"
            lb7x.Text = "huistaak"
            lb8x.Text = "kannen"
            lb9x.Text = "palen"
            lb10x.Text = "ballen"
            lb11x.Text = "dagen"
            lb12x.Text = "jaren"
            lb13x.Text = "jassen"
            lb14x.Text = "bakker"
            lb15x.Text = "aapjes"
            lb16x.Text = "knapen"
            lb17x.Text = "manden"
            lb18x.Text = "vlaggen"
            lb19x.Text = "paaltje"
            lb20x.Text = "draden"

        ElseIf lbTel5.Text = "1+" Then
            lbTel5.Text = "1"
            raad0.Text = tbNaam.Text & ", klik rechts op het juiste vak : korte of lange klinker."
            raad1.Text = "Proficiat, " & tbNaam.Text & " !  Lees wat je nu ziet."
            raad2.Text = "Prachtig, " & tbNaam.Text & " !  Lees wat je nu ziet."
            Panel1.Visible = True
            Panel1a.Visible = True
            kk1.Text = "o klinkt kort"
            kk3.Text = "pot - ten  pos - ten"
            lk1.Text = "o klinkt lang"
            lk3.Text = "ge - hoord"
            lk4.Text = "o klinkt lang"
            lk6.Text = "do - zen"
            lb1.Text = "beloof"
            audio.URL = "C:\Cyrono-cd\Geluiden\beloof.mp3"

        ElseIf lbTel6.Text = "1+" Then
            lbTel6.Text = "1"
            raad0.Text = tbNaam.Text & ", klik op 13 woorden met een lange klinker."
            raad1.Text = "Flink zo, " & tbNaam.Text & " !  Lees wat je nu ziet."
            raad2.Text = "Knap gedaan, " & tbNaam.Text & " !  Lees wat je nu ziet."
            Panel2.Visible = True
            lb1x.Text = "beloof"
            lb2x.Text = "mossel"
            lb3x.Text = "verkoop"
            lb4x.Text = "bossen"
            lb5x.Text = "voordeur"
            lb6x.Text = "mollen"
            lb7x.Text = "koppen"
            lb8x.Text = "molen"
            lb9x.Text = "boter"
            lb10x.Text = "loper"
            lb11x.Text = "boompjes"
            lb12x.Text = "horen"
            lb13x.Text = "foppen"
            lb14x.Text = "gewoon"
            lb15x.Text = "boze"
            lb16x.Text = "beton"
            lb17x.Text = "bommen"
            lb18x.Text = "schooltje"
            lb19x.Text = "bomen"
            lb20x.Text = "rover"

        ElseIf lbTel7.Text = "1+" Then
            lbTel7.Text = "1"
            raad0.Text = tbNaam.Text & ", klik op het woord dat in de eerste zin past."
            raad1.Text = "Uitstekend, " & tbNaam.Text & " !  Lees wat je nu ziet."
            raad2.Text = "Schitterend, " & tbNaam.Text & " !  Lees wat je nu ziet."
            audio.URL = "C:\Cyrono-cd\Geluiden\1a.mp3"
            ' Three candidate spellings of one word, each ending in a full stop as the end of the
            ' spoken sentence.
            woord1.Text = "vlaagen."
            woord2.Text = "vlagen."
            woord3.Text = "vlaggen."
            Panel3.Visible = True

        ElseIf lbTel8.Text = "1+" Then
            lbTel8.Text = "1"
            raad0.Text = tbNaam.Text & ", klik op de letter(s) die in de eerste zin passen."
            raad1.Text = "Fantastisch, " & tbNaam.Text & " !  Lees wat je nu ziet."
            raad2.Text = "Formidabel, " & tbNaam.Text & " !  Lees wat je nu ziet."
            Panel4.Visible = True
            woord1a.Text = "l"
            woord2a.Text = "ll"
            ' Only tb1e and tb2e keep an open, highlighted cell; the dashes in the remaining
            ' eighteen mark them as unused for this step.
            tb1e.BackColor = Color.PaleGoldenrod
            tb2e.BackColor = Color.PaleGoldenrod
            tb3e.Text = "-----"
            tb4e.Text = "-----"
            tb5e.Text = "-----"
            tb6e.Text = "-----"
            tb7e.Text = "-----"
            tb8e.Text = "-----"
            tb9e.Text = "-----"
            tb10e.Text = "-----"
            tb11e.Text = "-----"
            tb12e.Text = "-----"
            tb13e.Text = "-----"
            tb14e.Text = "-----"
            tb15e.Text = "-----"
            tb16e.Text = "-----"
            tb17e.Text = "-----"
            tb18e.Text = "-----"
            tb19e.Text = "-----"
            tb20e.Text = "-----"
            audio.URL = "C:\Cyrono-cd\Geluiden\1.mp3"

        End If


        ' Must come before the next block, which hides goedx and foutx; reversed, neither
        ' condition could hold and no sound would be assigned. aan.Visible is the sound-on switch.
        If goedx.Visible = True And aan.Visible = True Then
            audio1.URL = "C:\Cyrono-cd\Geluiden\Media\goed1.wav"
        ElseIf foutx.Visible = True And aan.Visible = True Then
            audio1.URL = "C:\Cyrono-cd\Geluiden\Media\fout1.wav"
        End If

        ' goedx and foutx are consumed once: hiding them right away means the scores are copied
        ' once per answer, not on every tick.
        If goedx.Visible = True Then
            goedx.Visible = False
            fout1.Visible = False
            lbGoed.Text = CStr(GoedScore)
            lbTot.Text = CStr(TotaalScore)
            lbOp.Text = CStr(OpScore)
        ElseIf foutx.Visible = True Then
            foutx.Visible = False
            raad3.Visible = True
            raad1.Visible = False
            raad2.Visible = False
            raadx.Visible = False
            goed1.Visible = False
            goed2.Visible = False
            lbFout.Text = CStr(FoutScore)
            lbTot.Text = CStr(TotaalScore)
            lbOp.Text = CStr(OpScore)
        End If

        ' goed1 and goed2 pick between the two praise texts set per step. Timer2000 is switched on
        ' and klikX shown; the answer words are blanked.
        If goed1.Visible = True Then
            raad1.Visible = True
            raad3.Visible = False
            raadx.Visible = False
            ' Timer2000 is only enabled here; what it does on its own ticks is outside this
            ' handler.
            Timer2000.Enabled = True
            woord1.Text = ""
            woord2.Text = ""
            woord3.Text = ""
            klikX.Visible = True
        ElseIf goed2.Visible = True Then
            raad2.Visible = True
            raad3.Visible = False
            raadx.Visible = False
            Timer2000.Enabled = True
            woord1a.Text = ""
            woord2a.Text = ""
            woord1.Text = ""
            woord2.Text = ""
            woord3.Text = ""
            klikX.Visible = True
        End If


        ' For the word-list steps 2, 4 and 6, a label value of "2" plus Totaal equal to 20
        ' (compared against the text "20") moves that label to "3". Because of ElseIf only the
        ' first matching step changes per tick.
        If lbTel2.Text = "2" And Totaal = "20" Then
            lbTel2.Text = "3"
        ElseIf lbTel4.Text = "2" And Totaal = "20" Then
            lbTel4.Text = "3"
        ElseIf lbTel6.Text = "2" And Totaal = "20" Then
            lbTel6.Text = "3"
        End If

    End Sub

End Class
