' Runs a Windows Forms spelling exercise as a polling state machine: on every tick of Timer100 it
' reads label texts and the Visible flags of controls as its state, then shows, hides, fills and
' colours the form's controls to match. The labels lbTel1 to lbTel10 each track one word, where
' "1+" starts it, "1" to "11" count its steps and values such as "31" raise a marker, while goedx,
' foutx and tbx act as one-shot signals that the tick consumes by hiding them. The sections run in
' a fixed order: reset and word setup, sound, consuming signals and updating scores through
' GoedScore, FoutScore, TotaalScore and OpScore, then markers, colours, steps, prompts, numbering
' and instruction texts. Later sections read what earlier ones wrote in the same tick, and later
' writes to raad0 replace earlier ones, so moving a section changes behaviour.
Imports System.IO.File
Imports System.Array
Imports System.Data.SqlClient
Imports System.Data.SqlServerCe.SqlCeDataReader
Imports System.Data.SqlServerCe.SqlCeConnection
Imports System.Data.SqlServerCe

Partial Public Class dictee_telefoneren
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Recomputes the screen from control state on every tick instead of keeping its own variables,
    ''' so a label text or Visible flag changed by another handler is picked up on the next pass.
    ''' Nothing here waits or loops. Any assignment whose condition still holds is simply repeated
    ''' on each tick, for example the instruction texts at the end are rewritten on every pass while
    ''' a word's label reads "1".
    ''' </summary>
    Private Sub Timer100_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer100.Tick

        ' Positions are reapplied on every tick, so moving one of these panels anywhere else has
        ' no lasting effect; the coordinates have to be changed here.
        evaluatiepanel.Location = New System.Drawing.Point(10, 30)
        webpanel.Location = New System.Drawing.Point(10, 0)
        naampanel.Location = New System.Drawing.Point(0, 0)
        auteurspanel.Location = New System.Drawing.Point(0, 0)

        ' The three lbEv controls form one column at x 599: the first runs from y 2 to 302, the
        ' second from 302 with height 121 to 423, and the third starts at 423. Changing one height
        ' needs the next top moved by the same amount to keep them touching.
        lbEv1.Location = New System.Drawing.Point(599, 2)
        lbEv2.Location = New System.Drawing.Point(599, 302)
        lbEv3.Location = New System.Drawing.Point(599, 423)

        lbEv1.Size = New System.Drawing.Size(379, 300)
        lbEv2.Size = New System.Drawing.Size(379, 121)
        lbEv3.Size = New System.Drawing.Size(379, 175)

        '''''''''''''''''''''''''''''''''
        'Naam
        If tbNaam.Text = "" Then
            ' Focus is pulled back to the name box on every tick while it is empty, so focus
            ' cannot stay anywhere else until a name is typed; that name is spliced into every
            ' raad message below.
            tbNaam.Focus()
        End If
        '''''''''''''''''''''''''''''''''
        'Alle fouten worden verbeterd
        If lbTel1.Text = "1+" Or lbTel2.Text = "1+" Or lbTel3.Text = "1+" Or lbTel4.Text = "1+" Or lbTel5.Text = "1+" _
            Or lbTel6.Text = "1+" Or lbTel7.Text = "1+" Or lbTel8.Text = "1+" _
            Or lbTel9.Text = "1+" Or lbTel10.Text = "1+" Then
            ' A "1+" in any lbTel label starts a word. This reset runs before the ElseIf chain
            ' below turns that label into "1", so it happens once per start; if two labels read
            ' "1+" together, only the first is set up now and the reset runs again on the next
            ' tick for the second.
            tbx.Focus()
            ' Showing tbx here triggers the tbx block in the second section later in this same
            ' tick, which hides the fault flags, clears woordx and puts the tb colours back.
            tbx.Visible = True

            btUitleg.Visible = True
            btUitleg0.Visible = False
            uitleg.Visible = False
            uitleg0.Visible = False
            ' aan.Visible is the switch the sound section tests, so showing aan again here turns
            ' the correct and wrong sounds back on for every new word.
            btAan.Visible = True
            aan.Visible = True
            btUit.Visible = False
            uit.Visible = False

            ' Panel1 is the base layout for every word; Panel2 and Panel2a are shown again only by
            ' the branches for lbTel3 to lbTel10 below.
            mnAudio.Visible = True
            Panel1.Visible = True
            Panel2.Visible = False
            Panel2a.Visible = False
            Panel4.Visible = False

            mnInfo.Visible = False
            klikX.Visible = False
            puz1y.Visible = False
            ' btOef is checked first when raad0 is chosen in the second section, so hiding it lets
            ' the syllable prompt take over once a syllable is placed.
            btOef.Visible = False
            btVerbeter.Visible = False
            btWoord1.Visible = False
            alfa.Visible = False

            ' puz1x stays visible; the lbTel1 and lbTel2 branches below put the full written word
            ' into it.
            puz1x.Visible = True
            '''''''''''''''''''''''''''''
            pic1.Visible = False
            pic2.Visible = False
            pic3.Visible = False
            pic4.Visible = False
            pic5.Visible = False
            pic6.Visible = False
            pic7.Visible = False
            pic8.Visible = False
            pic9.Visible = False
            pic10.Visible = False
            '''''''''''''''''''''''''''''
            puz1a.Text = ""
            puz2a.Text = ""
            puz3a.Text = ""
            puz4a.Text = ""
            puz5a.Text = ""
            puz6a.Text = ""
            '''''''''''''''''''''''''''''
            woord11.Text = ""
            woord12.Text = ""
            woord13.Text = ""
            woord14.Text = ""
            woord15.Text = ""
            woord16.Text = ""
            woord21.Text = ""
            woord22.Text = ""
            woord23.Text = ""
            woord24.Text = ""
            woord25.Text = ""
            woord26.Text = ""
            woord31.Text = ""
            woord32.Text = ""
            woord33.Text = ""
            woord34.Text = ""
            woord35.Text = ""
            woord36.Text = ""
            woord41.Text = ""
            woord42.Text = ""
            woord43.Text = ""
            woord44.Text = ""
            woord45.Text = ""
            woord46.Text = ""
            woord51.Text = ""
            woord52.Text = ""
            woord53.Text = ""
            woord54.Text = ""
            woord55.Text = ""
            woord56.Text = ""
            ' LemonChiffon is the neutral colour for grid and tb boxes; the LightYellow and
            ' LightSkyBlue set in the third section are removed only by going back to it, here or
            ' in the next-word block.
            woord11.BackColor = Color.LemonChiffon
            woord12.BackColor = Color.LemonChiffon
            woord13.BackColor = Color.LemonChiffon
            woord14.BackColor = Color.LemonChiffon
            woord15.BackColor = Color.LemonChiffon
            woord16.BackColor = Color.LemonChiffon
            woord21.BackColor = Color.LemonChiffon
            woord22.BackColor = Color.LemonChiffon
            woord23.BackColor = Color.LemonChiffon
            woord24.BackColor = Color.LemonChiffon
            woord25.BackColor = Color.LemonChiffon
            woord26.BackColor = Color.LemonChiffon
            woord31.BackColor = Color.LemonChiffon
            woord32.BackColor = Color.LemonChiffon
            woord33.BackColor = Color.LemonChiffon
            woord34.BackColor = Color.LemonChiffon
            woord35.BackColor = Color.LemonChiffon
            woord36.BackColor = Color.LemonChiffon
            woord41.BackColor = Color.LemonChiffon
            woord42.BackColor = Color.LemonChiffon
            woord43.BackColor = Color.LemonChiffon
            woord44.BackColor = Color.LemonChiffon
            woord45.BackColor = Color.LemonChiffon
            woord46.BackColor = Color.LemonChiffon
            woord51.BackColor = Color.LemonChiffon
            woord52.BackColor = Color.LemonChiffon
            woord53.BackColor = Color.LemonChiffon
            woord54.BackColor = Color.LemonChiffon
            woord55.BackColor = Color.LemonChiffon
            woord56.BackColor = Color.LemonChiffon
            '''''''''''''''''''''''''''''
            tb1.BackColor = Color.LemonChiffon
            tb2.BackColor = Color.LemonChiffon
            tb3.BackColor = Color.LemonChiffon
            tb4.BackColor = Color.LemonChiffon
            tb5.BackColor = Color.LemonChiffon
            '''''''''''''''''''''''''''''
            woordx.Text = ""
            woordy.Text = ""
            '''''''''''''''''''''''''''
            btWoord.Visible = False
            woord.Visible = False
            woordx.Visible = False
            woordy.Visible = False
            nr1.Visible = False
            nr2.Visible = False
            nr3.Visible = False
            nr4.Visible = False
            nr5.Visible = False
            '''''''''''''''''''''''''''''
            woord11.Visible = False
            woord12.Visible = False
            woord13.Visible = False
            woord14.Visible = False
            woord15.Visible = False
            woord16.Visible = False
            woord21.Visible = False
            woord22.Visible = False
            woord23.Visible = False
            woord24.Visible = False
            woord25.Visible = False
            woord26.Visible = False
            woord31.Visible = False
            woord32.Visible = False
            woord33.Visible = False
            woord34.Visible = False
            woord35.Visible = False
            woord36.Visible = False
            woord41.Visible = False
            woord42.Visible = False
            woord43.Visible = False
            woord44.Visible = False
            woord45.Visible = False
            woord46.Visible = False
            woord51.Visible = False
            woord52.Visible = False
            woord53.Visible = False
            woord54.Visible = False
            woord55.Visible = False
            woord56.Visible = False
            '''''''''''''''''''''''''''''
            tb1.Visible = False
            tb2.Visible = False
            tb3.Visible = False
            tb4.Visible = False
            tb5.Visible = False
            '''''''''''''''''''''''''''
            tb1.Text = ""
            tb2.Text = ""
            tb3.Text = ""
            tb4.Text = ""
            tb5.Text = ""
            '''''''''''''''''''''''''''
            goed1a.Visible = False
            goed2a.Visible = False
            goed1.Visible = False
            goed2.Visible = False
            fout1.Visible = False
            fout1a.Visible = False

            ' Only raad0, the standing prompt, stays visible at the start of a word; raad1 to
            ' raad4 appear again only when a goed or fout flag shows.
            raad0.Visible = True
            raad1.Visible = False
            raad2.Visible = False
            raad3.Visible = False
            raad4.Visible = False

            ' Labels and fields are zeroed together. Goed in particular gates the later steps of
            ' several words and decides which nr label gets numbered, so a non-zero Goed would
            ' skip or mislabel steps.
            lbGoed.Text = "0"
            lbFout.Text = "0"
            lbTot.Text = "0"
            lbOp.Text = "0"

            Goed = 0
            Fout = 0
            Totaal = 0
            op = 0

            ' The evaluation panel and the picBlij, picFier and picSip pictures are hidden so the
            ' new word starts with none of them on screen.
            evaluatiepanel.Visible = False
            picBlij.Visible = False
            picFier.Visible = False
            picSip.Visible = False
        End If


        ' Only the first label still reading "1+" is handled, in order from lbTel1 to lbTel10. Its
        ' text becomes "1" at once, so neither the reset nor this setup repeats on the next tick;
        ' "1" is also step one for the stepping section below.
        If lbTel1.Text = "1+" Then
            lbTel1.Text = "1"

            btUitleg.Visible = False
            ' mnInfo is shown only when the first word starts; the reset hides it for every other
            ' word.
            mnInfo.Visible = True

            ' raad0 to raad2 take the name as typed at this moment. raad1 and raad2 are written
            ' only here, so a later name change reaches them only on the next start, while raad0
            ' is rewritten on later ticks.
            raad0.Text = tbNaam.Text & ", bekijk het woord goed en klik op de juiste lettergrepen."
            raad1.Text = "Knap, " & tbNaam.Text & " !  Doe zo voort."
            raad2.Text = "Mooi, " & tbNaam.Text & " !  Je bent goed bezig."

            puz1x.Text = "telefoneren"

            ' audio gets the spoken form of the word and puz1x its written form, so the learner
            ' both hears and sees the target.
            audio.URL = "C:\Cyrono-cd\Geluiden\telefoneren.mp3"

            ' puz1 to puz5 get the word's syllables out of their spoken order, so they have to be
            ' picked in the right sequence; puz6 stays empty because the word splits into five
            ' parts.
            puz1.Text = "fo"
            puz2.Text = "ren"
            puz3.Text = "ne"
            puz4.Text = "le"
            puz5.Text = "te"
            puz6.Text = ""

        ElseIf lbTel2.Text = "1+" Then
            lbTel2.Text = "1"

            ' btUitleg, which the reset just showed, is hidden again for the syllable words
            ' started by lbTel1 and lbTel2.
            btUitleg.Visible = False

            raad0.Text = tbNaam.Text & ", bekijk het woord goed en klik op de juiste lettergrepen."
            raad1.Text = "Bravo, " & tbNaam.Text & " !  Doe zo voort."
            raad2.Text = "Prima, " & tbNaam.Text & " !  Je bent goed bezig."

            puz1x.Text = "geneesmiddelen"

            audio.URL = "C:\Cyrono-cd\Geluiden\geneesmiddelen.mp3"

            ' The second syllable word uses the same layout: five parts in a mixed order, with
            ' puz6 again empty.
            puz1.Text = "mid"
            puz2.Text = "nees"
            puz3.Text = "de"
            puz4.Text = "ge"
            puz5.Text = "len"
            puz6.Text = ""

        ElseIf lbTel3.Text = "1+" Then
            lbTel3.Text = "1"

            ' lbTel3 to lbTel6 are the show-word words: the audio menu is hidden and btWoord and
            ' Panel2 appear, so the word is seen instead of heard; once woord becomes visible, the
            ' prompt section enables Timer5000.
            mnAudio.Visible = False

            raad1.Text = "Goed zo, " & tbNaam.Text & " !  Doe zo voort."
            raad2.Text = "Fijn zo, " & tbNaam.Text & " !  Je bent goed bezig."

            btWoord.Visible = True
            Panel2.Visible = True

        ElseIf lbTel4.Text = "1+" Then
            lbTel4.Text = "1"

            mnAudio.Visible = False

            raad1.Text = "Proficiat, " & tbNaam.Text & " !  Doe zo voort."
            raad2.Text = "Prachtig, " & tbNaam.Text & " !  Je bent goed bezig."

            btWoord.Visible = True
            Panel2.Visible = True

        ElseIf lbTel5.Text = "1+" Then
            lbTel5.Text = "1"

            mnAudio.Visible = False

            raad1.Text = "Flink zo, " & tbNaam.Text & " !   Je bent goed bezig."
            raad2.Text = "Zeer goed, " & tbNaam.Text & " !   Doe zo voort."

            btWoord.Visible = True
            Panel2.Visible = True

        ElseIf lbTel6.Text = "1+" Then
            lbTel6.Text = "1"

            mnAudio.Visible = False

            raad1.Text = "Uitstekend, " & tbNaam.Text & " !   Je bent goed bezig."
            raad2.Text = "Schitterend, " & tbNaam.Text & " !   Doe zo voort."

            btWoord.Visible = True
            Panel2.Visible = True

        ElseIf lbTel7.Text = "1+" Then
            lbTel7.Text = "1"

            ' lbTel7 to lbTel10 are the listening words: the audio menu stays visible from the
            ' reset, Panel2a and the first grid row appear, woord11 takes focus so typing can
            ' start at once, and audio gets that word's sound file.
            raad1.Text = "Goed gezien, " & tbNaam.Text & " !   Je bent goed bezig."
            raad2.Text = "Knap gedaan, " & tbNaam.Text & " !   Doe zo voort."

            Panel2.Visible = True
            Panel2a.Visible = True

            nr1.Visible = True
            woord11.Visible = True
            woord11.Focus()
            woord12.Visible = True
            woord13.Visible = True
            woord14.Visible = True
            woord15.Visible = True
            woord16.Visible = True

            audio.URL = "C:\Cyrono-cd\Geluiden\telefoneren.mp3"


        ElseIf lbTel8.Text = "1+" Then
            lbTel8.Text = "1"

            raad1.Text = "Fantastisch, " & tbNaam.Text & " !   Je bent goed bezig."
            raad2.Text = "Formidabel, " & tbNaam.Text & " !   Doe zo voort."

            Panel2.Visible = True
            Panel2a.Visible = True

            nr1.Visible = True
            woord11.Visible = True
            woord11.Focus()
            woord12.Visible = True
            woord13.Visible = True
            woord14.Visible = True
            woord15.Visible = True
            woord16.Visible = True

            audio.URL = "C:\Cyrono-cd\Geluiden\verschillende.mp3"

        ElseIf lbTel9.Text = "1+" Then
            lbTel9.Text = "1"

            raad1.Text = "Geweldig, " & tbNaam.Text & " !   Je bent goed bezig."
            raad2.Text = "Magnifiek, " & tbNaam.Text & " !   Doe zo voort."

            Panel2.Visible = True
            Panel2a.Visible = True

            nr1.Visible = True
            woord11.Visible = True
            woord11.Focus()
            woord12.Visible = True
            woord13.Visible = True
            woord14.Visible = True
            woord15.Visible = True
            woord16.Visible = True

            audio.URL = "C:\Cyrono-cd\Geluiden\geneesmiddelen.mp3"

        ElseIf lbTel10.Text = "1+" Then
            lbTel10.Text = "1"

            raad1.Text = "Grandioos, " & tbNaam.Text & " !   Je bent goed bezig."
            raad2.Text = "Inderdaad, " & tbNaam.Text & " !   Doe zo voort."

            Panel2.Visible = True
            Panel2a.Visible = True

            nr1.Visible = True
            woord11.Visible = True
            woord11.Focus()
            woord12.Visible = True
            woord13.Visible = True
            woord14.Visible = True
            woord15.Visible = True
            woord16.Visible = True

            audio.URL = "C:\Cyrono-cd\Geluiden\verbetering.mp3"

        End If

        '''''''''''''''''''''''''''''''
        'geluiden
        '''''''''''''''''''''''''''''''
        If goedx.Visible And aan.Visible = True Then
            ' The sound is chosen before the second section hides goedx and foutx, so it is set
            ' once each time a signal appears; goedx wins if both are visible, and nothing is set
            ' while aan is hidden.
            audio1.URL = "C:\Cyrono-cd\Geluiden\Media\goed1.wav"

        ElseIf foutx.Visible And aan.Visible = True Then
            audio1.URL = "C:\Cyrono-cd\Geluiden\Media\fout1.wav"

        End If
        '''''''''''''''''''''''''''''''''
        'Woord tonen
        '''''''''''''''''''''''''''''''''

        'klik op juiste klinker
        If fout1b.Visible = True Then
            ' fout1b stays visible across ticks until a tbx or goedx pass hides it, so btWoord1 is
            ' shown again on every tick while fout1b is set.
            btWoord1.Visible = True
        End If

        ''''''''''''''''''''''''''''''''''''''''
        'EINDE AFDELING 1
        ''''''''''''''''''''''''''''''''''''''''

        ''''''''''''''''''''''''''''''''''''''''
        'BEGIN AFDELING 2
        ''''''''''''''''''''''''''''''''''''''''

        'Punten en onderlijning variablen
        If tbx.Visible = True Then
            ' The tbx pass runs before the goedx and foutx checks, so a foutx raised in the same
            ' tick is hidden here before it is scored. It also empties woordx and removes the blue
            ' marks from the tb boxes.
            tbx.Visible = False
            fout1b.Visible = False
            foutx.Visible = False
            raad3.Visible = False
            btWoord1.Visible = False
            woordx.Visible = False
            woordy.Visible = False
            woordx.Text = ""
            tb1.BackColor = Color.LemonChiffon
            tb2.BackColor = Color.LemonChiffon
            tb3.BackColor = Color.LemonChiffon
            tb4.BackColor = Color.LemonChiffon
            tb5.BackColor = Color.LemonChiffon
        End If

        If goedx.Visible = True Then
            ' goedx is consumed by hiding it first, so the score labels change once each time
            ' goedx appears even though the tick keeps running. The values returned by GoedScore,
            ' TotaalScore and OpScore go straight into the labels.
            goedx.Visible = False
            fout1.Visible = False
            fout1a.Visible = False
            fout1b.Visible = False

            tbx.Focus()

            lbGoed.Text = GoedScore()
            lbTot.Text = TotaalScore()
            lbOp.Text = OpScore()

        ElseIf foutx.Visible = True Then

            ' foutx is consumed the same way. The feedback switches to raad3, every goed flag is
            ' hidden so the praise branches below cannot fire this tick, btVerbeter appears and
            ' Panel2a is hidden, then the fout, total and lbOp labels are refreshed.
            foutx.Visible = False
            raad3.Visible = True
            raad1.Visible = False
            raad2.Visible = False
            raad4.Visible = False

            goed1.Visible = False
            goed2.Visible = False
            goed1a.Visible = False
            goed2a.Visible = False


            btVerbeter.Visible = True
            Panel2a.Visible = False

            lbFout.Text = FoutScore()
            lbTot.Text = TotaalScore()
            lbOp.Text = OpScore()

        End If

        If goed1.Visible = True Then
            ' goed1 and goed2 select one of the two praise lines and enable Timer2000; these
            ' assignments repeat on every tick while the flag stays visible.
            klikX.Visible = True
            raad1.Visible = True
            raad3.Visible = False
            raad4.Visible = False
            Timer2000.Enabled = True

        ElseIf goed2.Visible = True Then
            klikX.Visible = True
            raad2.Visible = True
            raad3.Visible = False
            raad4.Visible = False
            Timer2000.Enabled = True

        ElseIf puz1a.Text <> "" Then
            ' With no praise flag up but a syllable placed in puz1a, puz1y is shown.
            puz1y.Visible = True

        End If

        If goed1a.Visible = True Then
            ' goed1a and goed2a are the grid-mode counterparts: besides praise and Timer2000 they
            ' hide woordx, woordy, Panel2a, btVerbeter and btWoord1, and the next-word block in
            ' the third section clears markers and colours.
            raad1.Visible = True
            raad3.Visible = False
            raad4.Visible = False
            woordx.Visible = False
            woordy.Visible = False
            Panel2a.Visible = False
            btVerbeter.Visible = False
            btWoord1.Visible = False
            Timer2000.Enabled = True

        ElseIf goed2a.Visible = True Then
            raad2.Visible = True
            raad3.Visible = False
            raad4.Visible = False
            woordx.Visible = False
            woordy.Visible = False
            Panel2a.Visible = False
            btVerbeter.Visible = False
            btWoord1.Visible = False
            Timer2000.Enabled = True
        End If

        If fout1a.Visible = True Then
            ' woordx is reshown on every tick while fout1a is visible; only the tbx pass hides it
            ' and empties its text.
            woordx.Visible = True

        End If

        If btOef.Visible = True Then
            ' raad0 is assigned again in the third section, so this text can be replaced before
            ' the tick ends.
            raad0.Text = tbNaam.Text & ", klik op VOLGEND WOORD."

        ElseIf puz1a.Text <> "" Then
            raad0.Text = tbNaam.Text & ", klik op de juiste lettergrepen."
        End If

        ' And binds tighter than Or in Visual Basic, so this reads as (fout1 hidden, goed1 hidden,
        ' puz1a filled) or (fout1 hidden, goed2 hidden, puz1a filled). puz1y therefore shows
        ' whenever fout1 is hidden, a syllable is placed and at least one of goed1 or goed2 is
        ' hidden; both operators evaluate every operand.
        If fout1.Visible = False And goed1.Visible = False And puz1a.Text <> "" Or fout1.Visible = False And goed2.Visible = False And puz1a.Text <> "" Then
            puz1y.Visible = True

        End If

        If fout1a.Visible = True Then
            ' fout1a has priority over fout1b, and fout1b over fout1, so only one wrong-answer
            ' message is set; the fout1 case also hides puz1y that the earlier puz1a checks may
            ' have shown.
            raad3.Text = "Fout, " & tbNaam.Text & " !   Kijk naar het woord in het geel en verbeter je fouten."

        ElseIf fout1b.Visible = True Then
            raad3.Text = "     Fout, " & tbNaam.Text & " !   Klik op TOON WOORD en klik daarna op de juiste letter."

        ElseIf fout1.Visible = True Then
            raad3.Text = "Fout, " & tbNaam.Text & ", kijk goed naar het woord bovenaan."
            puz1y.Visible = False

        End If

        ''''''''''''''''''''''''''''''''''''''''
        'EINDE AFDELING 2
        ''''''''''''''''''''''''''''''''''''''''

        ''''''''''''''''''''''''''''''''''''''''
        'BEGIN AFDELING 3
        ''''''''''''''''''''''''''''''''''''''''

        ''''''''''''''''''''''''''
        'i-vakken
        ''''''''''''''''''''''''''

        If lbTel3.Text = "11+" Or lbTel4.Text = "11+" Or lbTel5.Text = "11+" _
            Or lbTel6.Text = "11+" Or lbTel7.Text = "11+" Or lbTel8.Text = "11+" _
            Or lbTel9.Text = "11+" Or lbTel10.Text = "11+" Then
            ' Each stage value, "11+" and then "31", "51" and so on up to "191" in steps of 20,
            ' turns on one marker from pic1 to pic10. Only the first matching value counts per
            ' tick, and nothing in this chain hides a marker, so markers collect until the
            ' next-word block or a reset clears them.
            pic1.Visible = True

        ElseIf lbTel3.Text = "31" Or lbTel4.Text = "31" Or lbTel5.Text = "31" _
            Or lbTel6.Text = "31" Or lbTel7.Text = "31" Or lbTel8.Text = "31" _
            Or lbTel9.Text = "31" Or lbTel10.Text = "31" Then
            pic2.Visible = True

        ElseIf lbTel3.Text = "51" Or lbTel4.Text = "51" Or lbTel5.Text = "51" _
            Or lbTel6.Text = "51" Or lbTel7.Text = "51" Or lbTel8.Text = "51" _
            Or lbTel9.Text = "51" Or lbTel10.Text = "51" Then
            pic3.Visible = True

        ElseIf lbTel3.Text = "71" Or lbTel4.Text = "71" Or lbTel5.Text = "71" _
            Or lbTel6.Text = "71" Or lbTel7.Text = "71" Or lbTel8.Text = "71" _
            Or lbTel9.Text = "71" Or lbTel10.Text = "71" Then
            pic4.Visible = True

        ElseIf lbTel3.Text = "91" Or lbTel4.Text = "91" Or lbTel5.Text = "91" _
            Or lbTel6.Text = "91" Or lbTel7.Text = "91" Or lbTel8.Text = "91" _
            Or lbTel9.Text = "91" Or lbTel10.Text = "91" Then
            pic5.Visible = True

        ElseIf lbTel3.Text = "111" Or lbTel4.Text = "111" Or lbTel5.Text = "111" _
            Or lbTel6.Text = "111" Or lbTel7.Text = "111" Or lbTel8.Text = "111" _
            Or lbTel9.Text = "111" Or lbTel10.Text = "111" Then
            pic6.Visible = True

        ElseIf lbTel3.Text = "131" Or lbTel4.Text = "131" Or lbTel5.Text = "131" _
            Or lbTel6.Text = "131" Or lbTel7.Text = "131" Or lbTel8.Text = "131" _
            Or lbTel9.Text = "131" Or lbTel10.Text = "131" Then
            pic7.Visible = True

        ElseIf lbTel3.Text = "151" Or lbTel4.Text = "151" Or lbTel5.Text = "151" _
            Or lbTel6.Text = "151" Or lbTel7.Text = "151" Or lbTel8.Text = "151" _
            Or lbTel9.Text = "151" Or lbTel10.Text = "151" Then
            pic8.Visible = True

        ElseIf lbTel3.Text = "171" Or lbTel4.Text = "171" Or lbTel5.Text = "171" _
            Or lbTel6.Text = "171" Or lbTel7.Text = "171" Or lbTel8.Text = "171" _
            Or lbTel9.Text = "171" Or lbTel10.Text = "171" Then
            pic9.Visible = True

        ElseIf lbTel3.Text = "191" Or lbTel4.Text = "191" Or lbTel5.Text = "191" _
            Or lbTel6.Text = "191" Or lbTel7.Text = "191" Or lbTel8.Text = "191" _
            Or lbTel9.Text = "191" Or lbTel10.Text = "191" Then
            pic10.Visible = True
        End If
        '''''''''''''''''''''''''''''''''''''
        'verbeteren tb
        '''''''''''''''''''''''''''''''''''''

        If pic1.Visible = True And fout1b.Visible = True Then
            ' The blue mark follows the marker with a period of five: pic N colours tb((N - 1) mod
            ' 5 + 1), so pic7 colours tb2. It is applied only while fout1b is visible, and the
            ' lowest-numbered visible marker wins because the chain stops at the first match.
            tb1.BackColor = Color.LightSkyBlue
        ElseIf pic2.Visible = True And fout1b.Visible = True Then
            tb2.BackColor = Color.LightSkyBlue
        ElseIf pic3.Visible = True And fout1b.Visible = True Then
            tb3.BackColor = Color.LightSkyBlue
        ElseIf pic4.Visible = True And fout1b.Visible = True Then
            tb4.BackColor = Color.LightSkyBlue
        ElseIf pic5.Visible = True And fout1b.Visible = True Then
            tb5.BackColor = Color.LightSkyBlue
        ElseIf pic6.Visible = True And fout1b.Visible = True Then
            tb1.BackColor = Color.LightSkyBlue
        ElseIf pic7.Visible = True And fout1b.Visible = True Then
            tb2.BackColor = Color.LightSkyBlue
        ElseIf pic8.Visible = True And fout1b.Visible = True Then
            tb3.BackColor = Color.LightSkyBlue
        ElseIf pic9.Visible = True And fout1b.Visible = True Then
            tb4.BackColor = Color.LightSkyBlue
        ElseIf pic10.Visible = True And fout1b.Visible = True Then
            tb5.BackColor = Color.LightSkyBlue
        End If


        If goed1a.Visible = True Or goed2a.Visible = True Then  'Volgende woord
            ' A correct grid answer clears markers, grid colours and tb colours in one pass; the
            ' colour section right after still runs in this tick, so the current row's first box
            ' is yellow again before the form repaints.
            pic1.Visible = False
            pic2.Visible = False
            pic3.Visible = False
            pic4.Visible = False
            pic5.Visible = False
            pic6.Visible = False
            pic7.Visible = False
            pic8.Visible = False
            pic9.Visible = False
            pic10.Visible = False
            '''''''''''''''''''''''''''
            woord11.BackColor = Color.LemonChiffon
            woord12.BackColor = Color.LemonChiffon
            woord13.BackColor = Color.LemonChiffon
            woord14.BackColor = Color.LemonChiffon
            woord15.BackColor = Color.LemonChiffon
            woord16.BackColor = Color.LemonChiffon
            woord21.BackColor = Color.LemonChiffon
            woord22.BackColor = Color.LemonChiffon
            woord23.BackColor = Color.LemonChiffon
            woord24.BackColor = Color.LemonChiffon
            woord25.BackColor = Color.LemonChiffon
            woord26.BackColor = Color.LemonChiffon
            woord31.BackColor = Color.LemonChiffon
            woord32.BackColor = Color.LemonChiffon
            woord33.BackColor = Color.LemonChiffon
            woord34.BackColor = Color.LemonChiffon
            woord35.BackColor = Color.LemonChiffon
            woord36.BackColor = Color.LemonChiffon
            woord41.BackColor = Color.LemonChiffon
            woord42.BackColor = Color.LemonChiffon
            woord43.BackColor = Color.LemonChiffon
            woord44.BackColor = Color.LemonChiffon
            woord45.BackColor = Color.LemonChiffon
            woord46.BackColor = Color.LemonChiffon
            woord51.BackColor = Color.LemonChiffon
            woord52.BackColor = Color.LemonChiffon
            woord53.BackColor = Color.LemonChiffon
            woord54.BackColor = Color.LemonChiffon
            woord55.BackColor = Color.LemonChiffon
            woord56.BackColor = Color.LemonChiffon
            '''''''''''''''''''''''''''
            tb1.BackColor = Color.LemonChiffon
            tb2.BackColor = Color.LemonChiffon
            tb3.BackColor = Color.LemonChiffon
            tb4.BackColor = Color.LemonChiffon
            tb5.BackColor = Color.LemonChiffon
        End If
        '''''''''''''''''''''''''''''''''''''''''''''''''''
        'Kleuren
        '''''''''''''''''''''''''''''''''''''''''''''''''''
        If lbTel7.Text = "1" Or lbTel8.Text = "1" Or lbTel9.Text = "1" Or lbTel10.Text = "1" _
            Or lbTel7.Text = "6" Or lbTel8.Text = "6" Or lbTel9.Text = "6" Or lbTel10.Text = "6" _
            Then
            ' For lbTel7 to lbTel10 the step picks the row to highlight, wrapping after five:
            ' steps 1 and 6 mark woord11, 2 and 7 woord21, up to 5 and 10 for woord51. Only the
            ' row's first box changes, and an earlier row keeps its yellow until a reset or the
            ' next-word block.
            woord11.BackColor = Color.LightYellow

        ElseIf lbTel7.Text = "2" Or lbTel8.Text = "2" Or lbTel9.Text = "2" Or lbTel10.Text = "2" _
             Or lbTel7.Text = "7" Or lbTel8.Text = "7" Or lbTel9.Text = "7" Or lbTel10.Text = "7" _
            Then
            woord21.BackColor = Color.LightYellow

        ElseIf lbTel7.Text = "3" Or lbTel8.Text = "3" Or lbTel9.Text = "3" Or lbTel10.Text = "3" _
             Or lbTel7.Text = "8" Or lbTel8.Text = "8" Or lbTel9.Text = "8" Or lbTel10.Text = "8" _
            Then
            woord31.BackColor = Color.LightYellow

        ElseIf lbTel7.Text = "4" Or lbTel8.Text = "4" Or lbTel9.Text = "4" Or lbTel10.Text = "4" _
             Or lbTel7.Text = "9" Or lbTel8.Text = "9" Or lbTel9.Text = "9" Or lbTel10.Text = "9" _
            Then
            woord41.BackColor = Color.LightYellow

        ElseIf lbTel7.Text = "5" Or lbTel8.Text = "5" Or lbTel9.Text = "5" Or lbTel10.Text = "5" _
             Or lbTel7.Text = "10" Or lbTel8.Text = "10" Or lbTel9.Text = "10" Or lbTel10.Text = "10" _
            Then
            woord51.BackColor = Color.LightYellow

        End If
        '''''''''''''''''''''''''''''''''''''''''''''''''''
        'Verbeteren woorden
        '''''''''''''''''''''''''''''''''''''''''''''''''''
        If lbTel3.Text = "1" And woord15.Text <> "" Then
            ' Each word's label moves forward one step when the box it watches gets text, and
            ' btVerbeter appears. Steps 1 to 5 watch rows 1 to 5 and steps 6 to 10 revisit them,
            ' each word in its own columns; no branch matches "11", so stepping ends there.
            ' Example: lbTel3 at "2" becomes "3" once woord25 holds text.
            lbTel3.Text = "2"
            ' ElseIf lets a label advance at most one step per tick even if several watched boxes
            ' already hold text; with woord15 and woord25 both filled, lbTel3 goes from "1" to "2"
            ' now and to "3" on the next tick.
            btVerbeter.Visible = True

        ElseIf lbTel3.Text = "2" And woord25.Text <> "" Then
            lbTel3.Text = "3"
            btVerbeter.Visible = True

        ElseIf lbTel3.Text = "3" And woord34.Text <> "" Then
            lbTel3.Text = "4"
            btVerbeter.Visible = True

        ElseIf lbTel3.Text = "4" And woord45.Text <> "" Then
            lbTel3.Text = "5"
            btVerbeter.Visible = True

        ElseIf lbTel3.Text = "5" And woord54.Text <> "" Then
            lbTel3.Text = "6"
            btVerbeter.Visible = True

        ElseIf lbTel3.Text = "6" And woord14.Text <> "" And woord14.Text <> "ne" And Goed = 5 Then
            ' From step 6 this word also needs Goed to equal the step minus one, 5 at step 6 up to
            ' 9 at step 10, so a revisited row that still holds text cannot move the step until
            ' the correct count catches up; step 6 also refuses "ne" in woord14.
            lbTel3.Text = "7"
            btVerbeter.Visible = True

        ElseIf lbTel3.Text = "7" And woord24.Text <> "" And Goed = 6 Then
            lbTel3.Text = "8"
            btVerbeter.Visible = True

        ElseIf lbTel3.Text = "8" And woord34.Text <> "" And Goed = 7 Then
            lbTel3.Text = "9"
            btVerbeter.Visible = True

        ElseIf lbTel3.Text = "9" And woord44.Text <> "" And Goed = 8 Then
            lbTel3.Text = "10"
            btVerbeter.Visible = True

        ElseIf lbTel3.Text = "10" And woord56.Text <> "" And Goed = 9 Then
            lbTel3.Text = "11"
            btVerbeter.Visible = True
            '''''''''''''''''''''''''''''''''''''''''''''
        End If

        If lbTel4.Text = "1" And woord14.Text <> "" Then
            ' lbTel4 follows the same pattern with its own columns; only its step 6 checks Goed,
            ' which must be 5, and refuses "de" in woord14, while steps 7 to 10 advance on text
            ' alone.
            lbTel4.Text = "2"
            btVerbeter.Visible = True

        ElseIf lbTel4.Text = "2" And woord25.Text <> "" Then
            lbTel4.Text = "3"
            btVerbeter.Visible = True

        ElseIf lbTel4.Text = "3" And woord34.Text <> "" Then
            lbTel4.Text = "4"
            btVerbeter.Visible = True

        ElseIf lbTel4.Text = "4" And woord43.Text <> "" Then
            lbTel4.Text = "5"
            btVerbeter.Visible = True

        ElseIf lbTel4.Text = "5" And woord53.Text <> "" Then
            lbTel4.Text = "6"
            btVerbeter.Visible = True

        ElseIf lbTel4.Text = "6" And woord14.Text <> "" And woord14.Text <> "de" And Goed = 5 Then
            lbTel4.Text = "7"
            btVerbeter.Visible = True

        ElseIf lbTel4.Text = "7" And woord24.Text <> "" Then
            lbTel4.Text = "8"
            btVerbeter.Visible = True

        ElseIf lbTel4.Text = "8" And woord35.Text <> "" Then
            lbTel4.Text = "9"
            btVerbeter.Visible = True

        ElseIf lbTel4.Text = "9" And woord44.Text <> "" Then
            lbTel4.Text = "10"
            btVerbeter.Visible = True

        ElseIf lbTel4.Text = "10" And woord55.Text <> "" Then
            lbTel4.Text = "11"
            btVerbeter.Visible = True
            '''''''''''''''''''''''''''''''''''''''''''''
        End If

        If lbTel5.Text = "1" And woord15.Text <> "" Then
            ' lbTel5 matches lbTel4 except for the watched columns, for example woord35 at step 3
            ' where lbTel4 watches woord34.
            lbTel5.Text = "2"
            btVerbeter.Visible = True

        ElseIf lbTel5.Text = "2" And woord25.Text <> "" Then
            lbTel5.Text = "3"
            btVerbeter.Visible = True

        ElseIf lbTel5.Text = "3" And woord35.Text <> "" Then
            lbTel5.Text = "4"
            btVerbeter.Visible = True

        ElseIf lbTel5.Text = "4" And woord44.Text <> "" Then
            lbTel5.Text = "5"
            btVerbeter.Visible = True

        ElseIf lbTel5.Text = "5" And woord54.Text <> "" Then
            lbTel5.Text = "6"
            btVerbeter.Visible = True

        ElseIf lbTel5.Text = "6" And woord14.Text <> "" And woord14.Text <> "de" And Goed = 5 Then
            lbTel5.Text = "7"
            btVerbeter.Visible = True

        ElseIf lbTel5.Text = "7" And woord25.Text <> "" Then
            lbTel5.Text = "8"
            btVerbeter.Visible = True

        ElseIf lbTel5.Text = "8" And woord35.Text <> "" Then
            lbTel5.Text = "9"
            btVerbeter.Visible = True

        ElseIf lbTel5.Text = "9" And woord45.Text <> "" Then
            lbTel5.Text = "10"
            btVerbeter.Visible = True

        ElseIf lbTel5.Text = "10" And woord54.Text <> "" Then
            lbTel5.Text = "11"
            btVerbeter.Visible = True
            '''''''''''''''''''''''''''''''''''''''''
        End If

        If lbTel6.Text = "1" And woord14.Text <> "" Then
            ' lbTel6 has no Goed checks and no text comparison: each step from 1 to 10 advances as
            ' soon as its watched box is non-empty.
            lbTel6.Text = "2"
            btVerbeter.Visible = True

        ElseIf lbTel6.Text = "2" And woord24.Text <> "" Then
            lbTel6.Text = "3"
            btVerbeter.Visible = True

        ElseIf lbTel6.Text = "3" And woord34.Text <> "" Then
            lbTel6.Text = "4"
            btVerbeter.Visible = True

        ElseIf lbTel6.Text = "4" And woord44.Text <> "" Then
            lbTel6.Text = "5"
            btVerbeter.Visible = True

        ElseIf lbTel6.Text = "5" And woord55.Text <> "" Then
            lbTel6.Text = "6"
            btVerbeter.Visible = True

        ElseIf lbTel6.Text = "6" And woord15.Text <> "" Then
            lbTel6.Text = "7"
            btVerbeter.Visible = True

        ElseIf lbTel6.Text = "7" And woord25.Text <> "" Then
            lbTel6.Text = "8"
            btVerbeter.Visible = True

        ElseIf lbTel6.Text = "8" And woord35.Text <> "" Then
            lbTel6.Text = "9"
            btVerbeter.Visible = True

        ElseIf lbTel6.Text = "9" And woord44.Text <> "" Then
            lbTel6.Text = "10"
            btVerbeter.Visible = True

        ElseIf lbTel6.Text = "10" And woord56.Text <> "" Then
            lbTel6.Text = "11"
            btVerbeter.Visible = True
            '''''''''''''''''''''''''''''''''''''''''''''''''''
        End If

        If lbTel7.Text = "1" And woord15.Text <> "" Then
            ' lbTel7 watches the same boxes as lbTel3, with the same Goed guards and "ne" test,
            ' and also hides Panel2a on each step.
            lbTel7.Text = "2"
            btVerbeter.Visible = True
            Panel2a.Visible = False

        ElseIf lbTel7.Text = "2" And woord25.Text <> "" Then
            lbTel7.Text = "3"
            btVerbeter.Visible = True
            Panel2a.Visible = False

        ElseIf lbTel7.Text = "3" And woord34.Text <> "" Then
            lbTel7.Text = "4"
            btVerbeter.Visible = True
            Panel2a.Visible = False

        ElseIf lbTel7.Text = "4" And woord45.Text <> "" Then
            lbTel7.Text = "5"
            btVerbeter.Visible = True
            Panel2a.Visible = False

        ElseIf lbTel7.Text = "5" And woord54.Text <> "" Then
            lbTel7.Text = "6"
            btVerbeter.Visible = True
            Panel2a.Visible = False

        ElseIf lbTel7.Text = "6" And woord14.Text <> "" And woord14.Text <> "ne" And Goed = 5 Then
            lbTel7.Text = "7"
            btVerbeter.Visible = True
            Panel2a.Visible = False

        ElseIf lbTel7.Text = "7" And woord24.Text <> "" And Goed = 6 Then
            lbTel7.Text = "8"
            btVerbeter.Visible = True
            Panel2a.Visible = False


        ElseIf lbTel7.Text = "8" And woord34.Text <> "" And Goed = 7 Then
            lbTel7.Text = "9"
            btVerbeter.Visible = True
            Panel2a.Visible = False


        ElseIf lbTel7.Text = "9" And woord44.Text <> "" And Goed = 8 Then
            lbTel7.Text = "10"
            btVerbeter.Visible = True
            Panel2a.Visible = False


        ElseIf lbTel7.Text = "10" And woord56.Text <> "" And Goed = 9 Then
            lbTel7.Text = "11"
            btVerbeter.Visible = True
            Panel2a.Visible = False

            '''''''''''''''''''''''''''''''''''''''''''''''''''
        End If

        If lbTel8.Text = "1" And woord14.Text <> "" Then
            ' lbTel8 watches the same boxes as lbTel4, with the same single guard at step 6, and
            ' hides Panel2a on each step.
            lbTel8.Text = "2"
            btVerbeter.Visible = True
            Panel2a.Visible = False


        ElseIf lbTel8.Text = "2" And woord25.Text <> "" Then
            lbTel8.Text = "3"
            btVerbeter.Visible = True
            Panel2a.Visible = False


        ElseIf lbTel8.Text = "3" And woord34.Text <> "" Then
            lbTel8.Text = "4"
            btVerbeter.Visible = True
            Panel2a.Visible = False


        ElseIf lbTel8.Text = "4" And woord43.Text <> "" Then
            lbTel8.Text = "5"
            btVerbeter.Visible = True
            Panel2a.Visible = False

        ElseIf lbTel8.Text = "5" And woord53.Text <> "" Then
            lbTel8.Text = "6"
            btVerbeter.Visible = True
            Panel2a.Visible = False


        ElseIf lbTel8.Text = "6" And woord14.Text <> "" And woord14.Text <> "de" And Goed = 5 Then
            lbTel8.Text = "7"
            Panel2a.Visible = False
            btVerbeter.Visible = True


        ElseIf lbTel8.Text = "7" And woord24.Text <> "" Then
            lbTel8.Text = "8"
            btVerbeter.Visible = True
            Panel2a.Visible = False


        ElseIf lbTel8.Text = "8" And woord35.Text <> "" Then
            lbTel8.Text = "9"
            btVerbeter.Visible = True
            Panel2a.Visible = False


        ElseIf lbTel8.Text = "9" And woord44.Text <> "" Then
            lbTel8.Text = "10"
            btVerbeter.Visible = True
            Panel2a.Visible = False


        ElseIf lbTel8.Text = "10" And woord55.Text <> "" Then
            lbTel8.Text = "11"
            btVerbeter.Visible = True
            Panel2a.Visible = False

            '''''''''''''''''''''''''''''''''''''''''''''''''''
        End If

        If lbTel9.Text = "1" And woord15.Text <> "" Then
            ' lbTel9 watches the same boxes as lbTel5, with the same single guard at step 6, and
            ' hides Panel2a on each step.
            lbTel9.Text = "2"
            btVerbeter.Visible = True
            Panel2a.Visible = False


        ElseIf lbTel9.Text = "2" And woord25.Text <> "" Then
            lbTel9.Text = "3"
            btVerbeter.Visible = True
            Panel2a.Visible = False


        ElseIf lbTel9.Text = "3" And woord35.Text <> "" Then
            lbTel9.Text = "4"
            btVerbeter.Visible = True
            Panel2a.Visible = False


        ElseIf lbTel9.Text = "4" And woord44.Text <> "" Then
            lbTel9.Text = "5"
            btVerbeter.Visible = True
            Panel2a.Visible = False


        ElseIf lbTel9.Text = "5" And woord54.Text <> "" Then
            lbTel9.Text = "6"
            btVerbeter.Visible = True
            Panel2a.Visible = False

        ElseIf lbTel9.Text = "6" And woord14.Text <> "" And woord14.Text <> "de" And Goed = 5 Then
            lbTel9.Text = "7"
            btVerbeter.Visible = True
            Panel2a.Visible = False


        ElseIf lbTel9.Text = "7" And woord25.Text <> "" Then
            lbTel9.Text = "8"
            btVerbeter.Visible = True
            Panel2a.Visible = False


        ElseIf lbTel9.Text = "8" And woord35.Text <> "" Then
            lbTel9.Text = "9"
            btVerbeter.Visible = True
            Panel2a.Visible = False


        ElseIf lbTel9.Text = "9" And woord45.Text <> "" Then
            lbTel9.Text = "10"
            btVerbeter.Visible = True
            Panel2a.Visible = False

        ElseIf lbTel9.Text = "10" And woord54.Text <> "" Then
            lbTel9.Text = "11"
            btVerbeter.Visible = True
            Panel2a.Visible = False
            '''''''''''''''''''''''''''''''''''''''''''''''''''
        End If

        If lbTel10.Text = "1" And woord14.Text <> "" Then
            ' lbTel10 watches the same boxes as lbTel6, without any Goed guard, and hides Panel2a
            ' on each step.
            lbTel10.Text = "2"
            btVerbeter.Visible = True
            Panel2a.Visible = False


        ElseIf lbTel10.Text = "2" And woord24.Text <> "" Then
            lbTel10.Text = "3"
            btVerbeter.Visible = True
            Panel2a.Visible = False


        ElseIf lbTel10.Text = "3" And woord34.Text <> "" Then
            lbTel10.Text = "4"
            btVerbeter.Visible = True
            Panel2a.Visible = False


        ElseIf lbTel10.Text = "4" And woord44.Text <> "" Then
            lbTel10.Text = "5"
            btVerbeter.Visible = True
            Panel2a.Visible = False


        ElseIf lbTel10.Text = "5" And woord55.Text <> "" Then
            lbTel10.Text = "6"
            btVerbeter.Visible = True
            Panel2a.Visible = False


        ElseIf lbTel10.Text = "6" And woord15.Text <> "" Then
            lbTel10.Text = "7"
            btVerbeter.Visible = True
            Panel2a.Visible = False


        ElseIf lbTel10.Text = "7" And woord25.Text <> "" Then
            lbTel10.Text = "8"
            btVerbeter.Visible = True
            Panel2a.Visible = False

        ElseIf lbTel10.Text = "8" And woord35.Text <> "" Then
            lbTel10.Text = "9"
            btVerbeter.Visible = True
            Panel2a.Visible = False

        ElseIf lbTel10.Text = "9" And woord44.Text <> "" Then
            lbTel10.Text = "10"
            btVerbeter.Visible = True
            Panel2a.Visible = False


        ElseIf lbTel10.Text = "10" And woord56.Text <> "" Then
            lbTel10.Text = "11"
            btVerbeter.Visible = True
            Panel2a.Visible = False

            '''''''''''''''''''''''''''''''''''''''''''''''''''
        End If

        If woord.Visible = True Then
            ' While woord is visible, Timer5000 is enabled and the two prompt branches below are
            ' skipped in this tick, so raad0 keeps its earlier text unless one of the later checks
            ' replaces it.
            Timer5000.Enabled = True

        ElseIf btWoord.Visible = True And lbTel3.Text <= 12 Or btWoord.Visible = True And lbTel4.Text <= 12 _
            Or btWoord.Visible = True And lbTel5.Text <= 12 Or btWoord.Visible = True And lbTel6.Text <= 12 Then
            ' Each pair reads as btWoord visible and that label's step at most 12, since And binds
            ' tighter than Or. The label text is compared with the number by value through Visual
            ' Basic's loose conversion, so "9" counts as below 12 even though it sorts after "12"
            ' as a string.
            raad0.Text = tbNaam.Text & ", houd de Alt-toets ingedrukt en tik dan op de letter w."

        ElseIf lbTel7.Text <> "0" Or lbTel8.Text <> "0" Or lbTel9.Text <> "0" Or lbTel10.Text <> "0" Then
            ' This branch fires whenever any of the four listening labels holds text other than
            ' "0", and an empty label also differs from "0".
            raad0.Text = tbNaam.Text & ", luister aandachtig naar het woord."
        End If

        If btWoord.Visible = True And lbTel3.Text >= 11 Or btWoord.Visible = True And lbTel4.Text >= 11 _
            Or btWoord.Visible = True And lbTel5.Text >= 11 Or btWoord.Visible = True And lbTel6.Text >= 11 Then
            ' Runs after the chain above and replaces raad0 when btWoord is visible and any
            ' show-word label is at step 11 or higher, the step where the stepping section stops.
            raad0.Text = tbNaam.Text & ", klik op de TOON-WOORD-KNOP."

        End If

        If lbTel7.Text <> "0" And tb1.Text <> "" Or _
            lbTel8.Text <> "0" And tb1.Text <> "" Or _
            lbTel9.Text <> "0" And tb1.Text <> "" Or _
            lbTel10.Text <> "0" And tb1.Text <> "" Then
            ' Last of the raad0 assignments, so once tb1 holds text during a listening word this
            ' write prompt replaces every earlier one in the tick.
            raad0.Text = tbNaam.Text & ", schrijf het gehoorde woord zonder fouten."
        End If
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''
        'nummering
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''

        If Goed = "0" Or _
            Goed = "10" Then
            ' Goed decides which nr label is set and what it reads: label nr((Goed mod 5) + 1)
            ' gets (Goed mod 10) + 1, so Goed 7 writes "8" into nr3 and Goed 12 writes "3" into
            ' nr3. Values of 20 and up match nothing and leave the labels as they are.
            nr1.Text = "1"

        ElseIf Goed = "1" Or _
            Goed = "11" Then
            nr2.Text = "2"

        ElseIf Goed = "2" Or _
            Goed = "12" Then
            nr3.Text = "3"

        ElseIf Goed = "3" Or _
            Goed = "13" Then
            nr4.Text = "4"

        ElseIf Goed = "4" Or _
            Goed = "14" Then
            nr5.Text = "5"

        ElseIf Goed = "5" Or _
            Goed = "15" Then
            nr1.Text = "6"

        ElseIf Goed = "6" Or _
            Goed = "16" Then
            nr2.Text = "7"

        ElseIf Goed = "7" Or _
            Goed = "17" Then
            nr3.Text = "8"

        ElseIf Goed = "8" Or _
            Goed = "18" Then
            nr4.Text = "9"

        ElseIf Goed = "9" Or _
            Goed = "19" Then
            nr5.Text = "10"
        End If

        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        'uitleg
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        If lbTel3.Text = "1" Or lbTel4.Text = "1" Or lbTel5.Text = "1" Or lbTel6.Text = "1" Then

            ' Instruction texts are filled while a word is at step "1" and rewritten on every tick
            ' while that holds; this method sets only their text, not their visibility. The
            ' show-word labels lbTel3 to lbTel6 are checked first, so their texts win if a
            ' listening label also reads "1".
            uit1.Text = "Klik met de muis " _
                & "op   TOON   WOORD   of  houd de ALT-toets ingedrukt terwijl je op de " _
                & "letter W drukt. " _
                & "Het woord dat  je  moet  schrijven  kun  je vijf seconden " _
                & " bekijken. " _
                & "Daarna verdwijnt het en verschijnen er zes vakken."

            uit2.Text = "In  het  eerste  vak zie je de cursor knipperen. " _
                & "Daarin vul je de eerste lettergreep van  het  woord  in.   In   de " _
                & " andere   vakken  moeten  de  andere lettergrepen. " _
                & "Druk telkens " _
                & "op de TAB-toets om naar het volgende vak te gaan."

            uit3.Text = "Als   je   de   laatste   lettergreep   van " _
                & "  het   woord " _
                & "  ingetikt   hebt   en  het  hele   woord nagekeken, " _
                & "  druk   je   op " _
                & "  de   ALT-toets   samen    met   de   letter  " _
                & " V  of je  klikt op de verbeterknop."

            uit4.Text = "In  de  vakken  die  blauw  worden, " _
                & " is de lettergreep fout geschreven. " _
                & "Dan zie je bovenaan " _
                & "  de   juiste " _
                & "  schrijfwijze.   Gebruik " _
                & "  de   muis   en   de  wistoets " _
                & " om  te verbeteren. " _
                & "Nadat je ALLE fouten " _
                & " hebt verbeterd, druk je weer op " _
                & " de  ALT-toets samen " _
                & "  met  de  letter " _
                & " V  of  je  klikt  op  de  verbeterknop."

            uit5.Text = "Als het antwoord nu juist  is,  verschijnt de " _
                & "TOON-WOORD- knop  en  kun  je  het volgende woord bekijken en " _
                & "schrijven."

            uit6.Text = "Vul   zo   alle   vakjes  in. " _
                & " Controleer  telkens  " _
                & "met  de  ALT-toets  samen  met  de letter V  of  met  " _
                & "de  verbeterknop."

            uit7.Text = "Als    je    bij    vergissing    op   de   ALT-toets " _
                & "   drukte,    " _
                & "kun    je    niet   meer   intikken. Door    links    bovenaan  " _
                & "  op   de   ESC-toets   te  drukken,  kun  je  weer  intikken."

        ElseIf lbTel7.Text = "1" Or lbTel8.Text = "1" Or lbTel9.Text = "1" Or lbTel10.Text = "1" Then

            ' Listening words at step "1" get texts that point to replaying the spoken word
            ' instead of showing it.
            uit1.Text = "Het   woord   dat   je   moet  schrijven  kun " _
                & " je  telkens  opnieuw  horen  als  je  op het  witte " _
                & " driehoekje  links  van " _
                & " ZEG  WOORD  klikt."

            ' Only uit1 and uit5 differ from the show-word texts above; uit2, uit3, uit4, uit6 and
            ' uit7 repeat them exactly, so a wording change to those belongs in both branches.
            uit2.Text = "In  het  eerste  vak zie je de cursor knipperen. " _
                & "Daarin vul je de eerste lettergreep van  het  woord  in.   In   de " _
                & " andere   vakken  moeten  de  andere lettergrepen. " _
                & "Druk telkens " _
                & "op de TAB-toets om naar het volgende vak te gaan."

            uit3.Text = "Als   je   de   laatste   lettergreep   van " _
                & "  het   woord " _
                & "  ingetikt   hebt   en  het  hele   woord nagekeken, " _
                & "  druk   je   op " _
                & "  de   ALT-toets   samen    met   de   letter  " _
                & " V  of je  klikt op de verbeterknop."

            uit4.Text = "In  de  vakken  die  blauw  worden, " _
                & " is de lettergreep fout geschreven. " _
                & "Dan zie je bovenaan " _
                & "  de   juiste " _
                & "  schrijfwijze.   Gebruik " _
                & "  de   muis   en   de  wistoets " _
                & " om  te verbeteren. " _
                & "Nadat je ALLE fouten " _
                & " hebt verbeterd, druk je weer op " _
                & " de  ALT-toets samen " _
                & "  met  de  letter " _
                & " V  of  je  klikt  op  de  verbeterknop."

            ' uit5 is where the two modes part: after a correct answer the listening text says the
            ' next word is heard, while the show-word text brings back the TOON-WOORD button.
            uit5.Text = "Als    het    antwoord    juist    is,   hoor  " _
                & " je    het   volgende   woord.  Klik  op  het  witte drie-" _
                & " hoekje van " _
                & "de ZEG-WOORD-knop als je het woord nog eens wil horen."

            uit6.Text = "Vul   zo   alle   vakjes  in. " _
                & " Controleer  telkens  " _
                & "met  de  ALT-toets  samen  met  de letter V  of  met  " _
                & "de  verbeterknop."

            uit7.Text = "Als    je    bij    vergissing    op   de   ALT-toets " _
                & "   drukte,    " _
                & "kun    je    niet   meer   intikken. Door    links    bovenaan  " _
                & "  op   de   ESC-toets   te  drukken,  kun  je  weer  intikken."

        ElseIf lbTel3.Text = "11+" Or lbTel4.Text = "11+" Or lbTel5.Text = "11+" Or lbTel6.Text = "11+" Then

            ' The "11+" state uses a second set of labels, uit01 to uit05, five texts instead of
            ' seven, describing entry through the on-screen letter keyboard; they are written only
            ' while a label reads exactly "11+", not the "11" the stepping section produces.
            uit01.Text = "Klik met de muis " _
                & "op   TOON   WOORD   of  houd de ALT-toets ingedrukt terwijl je op de " _
                & "letter W drukt. " _
                & "Het woord dat  je  moet  schrijven  kun  je vijf seconden " _
                & " bekijken. " _
                & "Daarna verdwijnt het en verschijnt een lang vak."

            uit02.Text = "In  dat  lange vak  vul  je  het  woord  in  door  op  het  " _
                & "  blauwe   lettertoetsenbord  in  de juiste volgorde op de witte " _
                & "medeklinkers en de gele klinkers te klikken."

            uit03.Text = "Als  het  vak  blauw  wordt, " _
                & " heb je op een verkeerde letter geklikt en zie je bovenaan de " _
                & " juiste " _
                & " schrijfwijze. " _
                & "Dan  moet je op de juiste letter klikken om verder te gaan."

            uit04.Text = "Als  het  antwoord juist  is, " _
                & "verschijnt de " _
                & "TOON-WOORD- knop  en  kun  je  het volgende woord bekijken en met " _
                & "het blauwe toetsenbord intikken. Vul  zo alle  vakjes in."

            uit05.Text = "Als   je   bij   vergissing   op   de   ALT-toets   drukte," _
                & "  " _
                & "kun  je  niet  meer  intikken. Door   links   bovenaan   op   de  " _
                & " ESC-toets   te  drukken,  kun  je  weer  intikken."

        ElseIf lbTel7.Text = "11+" Or lbTel8.Text = "11+" Or lbTel9.Text = "11+" Or lbTel10.Text = "11+" Then

            ' Listening variant of the keyboard texts: uit05 is identical to the show-word one and
            ' uit02 differs in one word, while uit01, uit03 and uit04 tell the learner to replay
            ' the word or use TOON WOORD after a wrong letter.
            uit01.Text = "Het  woord  dat  je  moet  schrijven  kun " _
                & " je  telkens  opnieuw  horen  als  je  op het  witte " _
                & " driehoekje  links  van " _
                & " ZEG  WOORD  klikt."

            uit02.Text = "In  het  lange vak  vul  je  het  woord  in  door  op  het  " _
                & "  blauwe   lettertoetsenbord  in  de juiste volgorde op de witte " _
                & "medeklinkers en de gele klinkers te klikken."

            uit03.Text = "Als  het  vak  blauw  wordt, " _
                & " heb je op een verkeerde letter geklikt en zie je bovenaan de " _
                & " TOON-WOORD- knop. " _
                & "Klik  daarop  om  de  " _
                & "juiste   schrijfwijze  te  zien. Als je nu op het blauwe toetsenbord " _
                & "op de juiste letter klikt, verdwijnt de blauwe kleur in het vak."

            uit04.Text = "Als   het   antwoord   juist   is, " _
                & " hoor " _
                & "  je   het   volgende   woord  dat  je  met  het   blauwe " _
                & "toetsenbord  moet  intikken. " _
                & " Vul   zo alle  vakjes  in. " _
                & " Klik  op  het  witte driehoekje van de ZEG-WOORD-knop als je het " _
                & "woord nog eens wil horen."

            uit05.Text = "Als   je   bij   vergissing   op   de   ALT-toets   drukte," _
                & "  " _
                & "kun  je  niet  meer  intikken. Door   links   bovenaan   op   de  " _
                & " ESC-toets   te  drukken,  kun  je  weer  intikken."

        End If

    End Sub

End Class
