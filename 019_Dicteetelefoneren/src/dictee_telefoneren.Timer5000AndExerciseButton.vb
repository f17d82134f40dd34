' Two stages of the word exercise are driven by counter labels that are compared as text.
' Timer5000_Tick fires once after it is enabled, takes the shown word off screen and opens the
' matching answer area, which is either six letter boxes or one tbN box, chosen from lbTel3 to
' lbTel6. btOef_Click_1 loads a syllable puzzle: its first call clears the answer row and hides
' the button, then lbTel1 and after it lbTel2 select a word, its recording and its scrambled
' syllables. puz1_Click and puz2_Click advance those two counters and jump to the next block
' start, such as 51, when a word is complete. So the slot each syllable is loaded into must match
' the step at which one of those handlers accepts it.
Partial Public Class dictee_telefoneren
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each branch hides woord, shows the nrN label with the same N, and then shows either the
    ''' boxes woordN1 to woordN6 or a single tbN. Only the letter-box sets get the yellow highlight
    ''' and the focus.
    ''' </summary>
    Private Sub Timer5000_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer5000.Tick
        ' The timer is switched off first, so this tick runs once each time the timer is started.
        Timer5000.Enabled = False
        ' The prompt is set before the branch, so it changes even when no label matches. In that
        ' case the word itself stays on screen and no boxes appear.
        raad0.Text = tbNaam.Text + ", schrijf het bekeken woord zonder fouten."
        'WOORD 1
        If lbTel3.Text = "1" Or lbTel4.Text = "1" Or lbTel5.Text = "1" Or lbTel6.Text = "1" _
        Or lbTel3.Text = "6" Or lbTel4.Text = "6" Or lbTel5.Text = "6" Or lbTel6.Text = "6" Then
            ' Set 1 opens when any of the four counter labels reads "1" or "6". Labels are
            ' compared as whole strings, so "11" or "16" does not match here. The chain stops at
            ' the first true branch, so if labels read "1" and "2", only set 1 opens.
            woord11.BackColor = Color.LightYellow
            ' Hiding woord is what takes the word off screen, and it happens only inside a
            ' matching branch.
            woord.Visible = False
            ' nr1 is the number label for set 1. Every branch pairs nrN with the boxes of the same
            ' N, for letter boxes and single boxes alike.
            nr1.Visible = True
            woord11.Visible = True
            ' The box is made visible before Focus is called, because Focus has no effect on a
            ' hidden control.
            woord11.Focus()
            ' The other five boxes are shown after the focus call. This works because only the
            ' first box of a set needs the caret.
            woord12.Visible = True
            woord13.Visible = True
            woord14.Visible = True
            woord15.Visible = True
            woord16.Visible = True
            'WOORD 2
        ElseIf lbTel3.Text = "2" Or lbTel4.Text = "2" Or lbTel5.Text = "2" Or lbTel6.Text = "2" _
        Or lbTel3.Text = "7" Or lbTel4.Text = "7" Or lbTel5.Text = "7" Or lbTel6.Text = "7" Then
            ' Set 2 serves "2" and "7". Sets 3 to 5 follow the same rule, n and n+5, so each box
            ' set serves two counter values.
            woord21.BackColor = Color.LightYellow
            woord.Visible = False
            nr2.Visible = True
            ' woord21 is also where audio_Enter sends the caret when lbTel7 to lbTel10 hold 2 or
            ' 7, so both handlers agree on which set a value selects.
            woord21.Visible = True
            woord21.Focus()
            woord22.Visible = True
            woord23.Visible = True
            woord24.Visible = True
            woord25.Visible = True
            woord26.Visible = True
            'woord 3
        ElseIf lbTel3.Text = "3" Or lbTel4.Text = "3" Or lbTel5.Text = "3" Or lbTel6.Text = "3" _
        Or lbTel3.Text = "8" Or lbTel4.Text = "8" Or lbTel5.Text = "8" Or lbTel6.Text = "8" Then
            woord31.BackColor = Color.LightYellow
            woord.Visible = False
            nr3.Visible = True
            woord31.Visible = True
            woord31.Focus()
            woord32.Visible = True
            woord33.Visible = True
            woord34.Visible = True
            woord35.Visible = True
            woord36.Visible = True
            'woord4
        ElseIf lbTel3.Text = "4" Or lbTel4.Text = "4" Or lbTel5.Text = "4" Or lbTel6.Text = "4" _
        Or lbTel3.Text = "9" Or lbTel4.Text = "9" Or lbTel5.Text = "9" Or lbTel6.Text = "9" Then
            woord41.BackColor = Color.LightYellow
            woord.Visible = False
            nr4.Visible = True
            woord41.Visible = True
            woord41.Focus()
            woord42.Visible = True
            woord43.Visible = True
            woord44.Visible = True
            woord45.Visible = True
            woord46.Visible = True
            'woord 5
        ElseIf lbTel3.Text = "5" Or lbTel4.Text = "5" Or lbTel5.Text = "5" Or lbTel6.Text = "5" _
        Or lbTel3.Text = "10" Or lbTel4.Text = "10" Or lbTel5.Text = "10" Or lbTel6.Text = "10" Then
            ' Set 5 pairs "5" with "10", the only two-character value among the letter-box sets.
            ' "10" matches only when it is written without a leading zero or spaces.
            woord51.BackColor = Color.LightYellow
            woord.Visible = False
            nr5.Visible = True
            woord51.Visible = True
            woord51.Focus()
            woord52.Visible = True
            woord53.Visible = True
            woord54.Visible = True
            woord55.Visible = True
            woord56.Visible = True
        ElseIf lbTel3.Text = "11+" Or lbTel4.Text = "11+" Or lbTel5.Text = "11+" Or lbTel6.Text = "11+" _
        Or lbTel3.Text = "111" Or lbTel4.Text = "111" Or lbTel5.Text = "111" Or lbTel6.Text = "111" Then
            ' These values open a single box tbN instead of six letter boxes. No box gets the
            ' yellow highlight or the focus.
            woord.Visible = False
            ' The single-box branches are reached only when no label holds any value from 1 to 10.
            ' For example, lbTel3 = "2" with lbTel4 = "111" opens set 2 and not tb1.
            nr1.Visible = True
            tb1.Visible = True
        ElseIf lbTel3.Text = "31" Or lbTel4.Text = "31" Or lbTel5.Text = "31" Or lbTel6.Text = "31" _
        Or lbTel3.Text = "131" Or lbTel4.Text = "131" Or lbTel5.Text = "131" Or lbTel6.Text = "131" Then
            ' From here on, each single box answers to a value and to that value plus 100, such as
            ' 31 and 131 for tb2 with nr2.
            woord.Visible = False
            nr2.Visible = True
            tb2.Visible = True
        ElseIf lbTel3.Text = "51" Or lbTel4.Text = "51" Or lbTel5.Text = "51" Or lbTel6.Text = "51" _
        Or lbTel3.Text = "151" Or lbTel4.Text = "151" Or lbTel5.Text = "151" Or lbTel6.Text = "151" Then
            woord.Visible = False
            nr3.Visible = True
            tb3.Visible = True
        ElseIf lbTel3.Text = "71" Or lbTel4.Text = "71" Or lbTel5.Text = "71" Or lbTel6.Text = "71" _
        Or lbTel3.Text = "171" Or lbTel4.Text = "171" Or lbTel5.Text = "171" Or lbTel6.Text = "171" Then
            woord.Visible = False
            nr4.Visible = True
            tb4.Visible = True
        ElseIf lbTel3.Text = "91" Or lbTel4.Text = "91" Or lbTel5.Text = "91" Or lbTel6.Text = "91" _
         Or lbTel3.Text = "191" Or lbTel4.Text = "191" Or lbTel5.Text = "191" Or lbTel6.Text = "191" Then
            ' The last single box, tb5 with nr5, answers to 91 and 191.
            woord.Visible = False
            nr5.Visible = True
            tb5.Visible = True
        End If
    End Sub


    ''' <summary>
    ''' Loads one syllable puzzle. puz1x holds the whole word, Audio gets its recording, and puz1 to
    ''' puz6 hold its syllables out of order for the pupil to put back.
    ''' </summary>
    Private Sub btOef_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btOef.Click

        ' The reset runs only while the button still shows. It is hidden here, so a later call
        ' keeps the pupil's answers in puz1a to puz6a and loads the next word over them.
        If btOef.Visible = True Then
            ' klikX and puz1y are hidden together with the button on the first load, and this
            ' handler does not show them again.
            klikX.Visible = False
            puz1y.Visible = False
            btOef.Visible = False
            ' puz1_Click and puz2_Click write each right syllable into one of these slots, so
            ' clearing them gives the first word an empty answer row.
            puz1a.Text = ""
            puz2a.Text = ""
            puz3a.Text = ""
            puz4a.Text = ""
            puz5a.Text = ""
            puz6a.Text = ""

            ' raad0 is shown with the opening instruction and the pupil's name from tbNaam.
            ' Timer5000_Tick and audio_Enter later replace its text with other prompts.
            raad0.Visible = True
            raad0.Text = tbNaam.Text + ", bekijk het woord goed en klik op de juiste lettergrepen."
        End If
        ' lbTel1 chooses from 19 words keyed "11", "21" up to "191", in steps of ten. If neither
        ' this chain nor the lbTel2 chain matches, the previous word, sound and syllables remain.
        If lbTel1.Text = "11" Then
            ' For example, gemakkelijke splits as ge-mak-lij-ke. The slots hold lij, mak, ge, ke,
            ' so the correct order is puz3, puz2, puz1, puz4.
            puz1x.Text = "gemakkelijke"
            ' The sound file name repeats the word in puz1x. Keep the two in step when a word is
            ' added or changed.
            Audio.URL = "C:\Cyrono-cd\Geluiden\gemakkelijke.mp3"
            ' The slot a syllable sits in must match the handler that accepts it. At step 12,
            ' puz2_Click takes mak and writes it into puz2a, and at step 14, puz1_Click takes lij
            ' and writes it into puz4a. That is why mak is in puz2 and lij is in puz1.
            puz1.Text = "lij"
            puz2.Text = "mak"
            puz3.Text = "ge"
            puz4.Text = "ke"
            ' Unused slots are blanked so syllables left from the previous word do not show. Every
            ' branch must set all six slots.
            puz5.Text = ""
            puz6.Text = ""
        ElseIf lbTel1.Text = "21" Then
            ' When this word is done, puz2_Click moves lbTel1 from 24 to 31, so the next run of
            ' this handler takes the 31 branch.
            puz1x.Text = "eergisteren"
            Audio.URL = "C:\Cyrono-cd\Geluiden\eergisteren.mp3"
            puz1.Text = "gis"
            puz2.Text = "ren"
            puz3.Text = "eer"
            puz4.Text = "te"
            puz5.Text = ""
            puz6.Text = ""
        ElseIf lbTel1.Text = "31" Then
            ' With five syllables, only puz6 is blanked.
            puz1x.Text = "gebeurtenissen"
            Audio.URL = "C:\Cyrono-cd\Geluiden\gebeurtenissen.mp3"
            puz1.Text = "nis"
            puz2.Text = "beur"
            puz3.Text = "sen"
            puz4.Text = "ge"
            puz5.Text = "te"
            puz6.Text = ""
        ElseIf lbTel1.Text = "41" Then
            puz1x.Text = "onderzoeken"
            Audio.URL = "C:\Cyrono-cd\Geluiden\onderzoeken.mp3"
            puz1.Text = "ken"
            puz2.Text = "on"
            puz3.Text = "zoe"
            puz4.Text = "der"
            puz5.Text = ""
            puz6.Text = ""
        ElseIf lbTel1.Text = "51" Then
            ' puz1_Click accepts la at 52, and puz2_Click completes the word at 54 with lijk. That
            ' completion jumps to 61 and shows goed2 rather than goed1.
            puz1x.Text = "belachelijk"
            Audio.URL = "C:\Cyrono-cd\Geluiden\belachelijk.mp3"
            puz1.Text = "la"
            puz2.Text = "lijk"
            puz3.Text = "be"
            puz4.Text = "che"
            puz5.Text = ""
            puz6.Text = ""
        ElseIf lbTel1.Text = "61" Then
            ' Here puz1_Click accepts vol at 62, and puz2_Click completes the word at 64 with de
            ' and jumps to 71.
            puz1x.Text = "onvoldoende"
            Audio.URL = "C:\Cyrono-cd\Geluiden\onvoldoende.mp3"
            puz1.Text = "vol"
            puz2.Text = "de"
            puz3.Text = "doen"
            puz4.Text = "on"
            puz5.Text = ""
            puz6.Text = ""
        ElseIf lbTel1.Text = "71" Then
            puz1x.Text = "belangstelling"
            Audio.URL = "C:\Cyrono-cd\Geluiden\belangstelling.mp3"
            puz1.Text = "stel"
            puz2.Text = "lang"
            puz3.Text = "ling"
            puz4.Text = "be"
            puz5.Text = ""
            puz6.Text = ""
        ElseIf lbTel1.Text = "81" Then
            puz1x.Text = "behandeling"
            Audio.URL = "C:\Cyrono-cd\Geluiden\behandeling.mp3"
            puz1.Text = "ling"
            puz2.Text = "han"
            puz3.Text = "be"
            puz4.Text = "de"
            puz5.Text = ""
            puz6.Text = ""
        ElseIf lbTel1.Text = "91" Then
            puz1x.Text = "vermenigvuldiging"
            Audio.URL = "C:\Cyrono-cd\Geluiden\vermenigvuldiging.mp3"
            ' This is the only word in either list with six syllables, ver-me-nig-vul-di-ging, so
            ' it fills every slot.
            puz1.Text = "vul"
            puz2.Text = "me"
            puz3.Text = "di"
            puz4.Text = "ver"
            puz5.Text = "ging"
            puz6.Text = "nig"
        ElseIf lbTel1.Text = "101" Then
            puz1x.Text = "verschillende"
            Audio.URL = "C:\Cyrono-cd\Geluiden\verschillende.mp3"
            puz1.Text = "len"
            puz2.Text = "ver"
            puz3.Text = "de"
            puz4.Text = "schil"
            puz5.Text = ""
            puz6.Text = ""
        ElseIf lbTel1.Text = "111" Then
            puz1x.Text = "verschrikkelijke"
            Audio.URL = "C:\Cyrono-cd\Geluiden\verschrikkelijke.mp3"
            puz1.Text = "lij"
            puz2.Text = "schrik"
            puz3.Text = "ver"
            puz4.Text = "ke"
            puz5.Text = ""
            puz6.Text = ""
        ElseIf lbTel1.Text = "121" Then
            puz1x.Text = "vervelende"
            Audio.URL = "C:\Cyrono-cd\Geluiden\vervelende.mp3"
            puz1.Text = "ve"
            puz2.Text = "ver"
            puz3.Text = "de"
            puz4.Text = "len"
            puz5.Text = ""
            puz6.Text = ""
        ElseIf lbTel1.Text = "131" Then
            ' With three syllables, the word is complete after its third right click: puz1_Click
            ' moves 133 to 141, writes lijk into puz3a and shows goed2.
            puz1x.Text = "waarschijnlijk"
            Audio.URL = "C:\Cyrono-cd\Geluiden\waarschijnlijk.mp3"
            puz1.Text = "lijk"
            puz2.Text = "schijn"
            puz3.Text = "waar"
            puz4.Text = ""
            puz5.Text = ""
            puz6.Text = ""

        ElseIf lbTel1.Text = "141" Then
            puz1x.Text = "aansluiting"
            Audio.URL = "C:\Cyrono-cd\Geluiden\aansluiting.mp3"
            puz1.Text = "slui"
            puz2.Text = "aan"
            puz3.Text = "ting"
            puz4.Text = ""
            puz5.Text = ""
            puz6.Text = ""

        ElseIf lbTel1.Text = "151" Then
            puz1x.Text = "aandachtige"
            Audio.URL = "C:\Cyrono-cd\Geluiden\aandachtige.mp3"
            puz1.Text = "ti"
            puz2.Text = "dach"
            puz3.Text = "aan"
            puz4.Text = "ge"
            puz5.Text = ""
            puz6.Text = ""

        ElseIf lbTel1.Text = "161" Then
            puz1x.Text = "inlichtingen"
            Audio.URL = "C:\Cyrono-cd\Geluiden\inlichtingen.mp3"
            puz1.Text = "gen"
            puz2.Text = "in"
            puz3.Text = "tin"
            puz4.Text = "lich"
            puz5.Text = ""
            puz6.Text = ""

        ElseIf lbTel1.Text = "171" Then
            ' puz2_Click accepts vracht at 171 and writes it into puz1a, then puz1_Click accepts
            ' wa at 172 and writes it into puz2a.
            puz1x.Text = "vrachtwagenchauffeur"
            Audio.URL = "C:\Cyrono-cd\Geluiden\vrachtwagenchauffeur.mp3"
            puz1.Text = "wa"
            puz2.Text = "vracht"
            puz3.Text = "gen"
            puz4.Text = "feur"
            puz5.Text = "chauf"
            puz6.Text = ""

        ElseIf lbTel1.Text = "181" Then
            puz1x.Text = "aardappelen"
            Audio.URL = "C:\Cyrono-cd\Geluiden\aardappelen.mp3"
            puz1.Text = "pe"
            puz2.Text = "aard"
            puz3.Text = "len"
            puz4.Text = "ap"
            puz5.Text = ""
            puz6.Text = ""

        ElseIf lbTel1.Text = "191" Then
            ' After this word, puz2_Click sets lbTel1 to 200, which no branch here matches. A
            ' later run therefore leaves this word loaded unless the lbTel2 chain replaces it.
            puz1x.Text = "politieagent"
            Audio.URL = "C:\Cyrono-cd\Geluiden\politieagent.mp3"
            puz1.Text = "li"
            puz2.Text = "gent"
            puz3.Text = "po"
            puz4.Text = "a"
            puz5.Text = "tie"
            puz6.Text = ""

        End If

        ' This is a separate If, not part of the lbTel1 chain. When both lbTel1 and lbTel2 match,
        ' the lbTel2 word replaces the lbTel1 word, sound and syllables.
        If lbTel2.Text = "11" Then
            ' The lbTel2 list uses the same keys, 11 to 191 in steps of ten, and the same slot
            ' layout, with its own accepted steps in puz1_Click and puz2_Click.
            puz1x.Text = "onschadelijke"
            Audio.URL = "C:\Cyrono-cd\Geluiden\onschadelijke.mp3"
            puz1.Text = "de"
            puz2.Text = "on"
            puz3.Text = "ke"
            puz4.Text = "scha"
            puz5.Text = "lij"
            puz6.Text = ""


        ElseIf lbTel2.Text = "21" Then
            puz1x.Text = "bliksemafleider"
            Audio.URL = "C:\Cyrono-cd\Geluiden\bliksemafleider.mp3"
            puz1.Text = "lei"
            puz2.Text = "sem"
            puz3.Text = "blik"
            puz4.Text = "af"
            puz5.Text = "der"
            puz6.Text = ""


        ElseIf lbTel2.Text = "31" Then
            puz1x.Text = "belangrijkste"
            Audio.URL = "C:\Cyrono-cd\Geluiden\belangrijkste.mp3"
            puz1.Text = "lang"
            puz2.Text = "be"
            puz3.Text = "ste"
            puz4.Text = "rijk"
            puz5.Text = ""
            puz6.Text = ""


        ElseIf lbTel2.Text = "41" Then
            ' gen sits in puz1 because puz1_Click completes this word at 44, writing gen into
            ' puz4a and jumping lbTel2 to 51. Before that, puz2_Click accepts man at 42.
            puz1x.Text = "bemanningen"
            Audio.URL = "C:\Cyrono-cd\Geluiden\bemanningen.mp3"
            puz1.Text = "gen"
            puz2.Text = "man"
            puz3.Text = "be"
            puz4.Text = "nin"
            puz5.Text = ""
            puz6.Text = ""


        ElseIf lbTel2.Text = "51" Then
            puz1x.Text = "beslissingen"
            Audio.URL = "C:\Cyrono-cd\Geluiden\beslissingen.mp3"
            puz1.Text = "slis"
            puz2.Text = "be"
            puz3.Text = "gen"
            puz4.Text = "sin"
            puz5.Text = ""
            puz6.Text = ""


        ElseIf lbTel2.Text = "61" Then
            puz1x.Text = "gevangenisstraf"
            Audio.URL = "C:\Cyrono-cd\Geluiden\gevangenisstraf.mp3"
            puz1.Text = "van"
            puz2.Text = "nis"
            puz3.Text = "ge"
            puz4.Text = "straf"
            puz5.Text = ""
            puz6.Text = ""


        ElseIf lbTel2.Text = "71" Then
            puz1x.Text = "verzamelingen"
            Audio.URL = "C:\Cyrono-cd\Geluiden\verzamelingen.mp3"
            puz1.Text = "gen"
            puz2.Text = "za"
            puz3.Text = "me"
            puz4.Text = "ver"
            puz5.Text = "lin"
            puz6.Text = ""


        ElseIf lbTel2.Text = "81" Then
            puz1x.Text = "geheimzinnige"
            Audio.URL = "C:\Cyrono-cd\Geluiden\geheimzinnige.mp3"
            puz1.Text = "ni"
            puz2.Text = "ge"
            puz3.Text = "zin"
            puz4.Text = "heim"
            puz5.Text = ""
            puz6.Text = ""


        ElseIf lbTel2.Text = "91" Then
            puz1x.Text = "achtervolgen"
            Audio.URL = "C:\Cyrono-cd\Geluiden\achtervolgen.mp3"
            puz1.Text = "ter"
            puz2.Text = "ach"
            puz3.Text = "gen"
            puz4.Text = "vol"
            puz5.Text = ""
            puz6.Text = ""


        ElseIf lbTel2.Text = "101" Then
            puz1x.Text = "verbetering"
            Audio.URL = "C:\Cyrono-cd\Geluiden\verbetering.mp3"
            puz1.Text = "ring"
            puz2.Text = "be"
            puz3.Text = "ver"
            puz4.Text = "te"
            puz5.Text = ""
            puz6.Text = ""


        ElseIf lbTel2.Text = "111" Then
            puz1x.Text = "vluchtelingen"
            Audio.URL = "C:\Cyrono-cd\Geluiden\vluchtelingen.mp3"
            puz1.Text = "lin"
            puz2.Text = "vluch"
            puz3.Text = "gen"
            puz4.Text = "te"
            puz5.Text = ""
            puz6.Text = ""


        ElseIf lbTel2.Text = "121" Then
            puz1x.Text = "voorzichtige"
            Audio.URL = "C:\Cyrono-cd\Geluiden\voorzichtige.mp3"

            puz1.Text = "ge"
            puz2.Text = "zich"
            puz3.Text = "voor"
            puz4.Text = "ti"
            puz5.Text = ""
            puz6.Text = ""


        ElseIf lbTel2.Text = "131" Then
            puz1x.Text = "plattegronden"
            Audio.URL = "C:\Cyrono-cd\Geluiden\plattegronden.mp3"

            puz1.Text = "te"
            puz2.Text = "plat"
            puz3.Text = "den"
            puz4.Text = "gron"
            puz5.Text = ""
            puz6.Text = ""


        ElseIf lbTel2.Text = "141" Then
            ' vond sits in puz1 because puz1_Click finishes this word at 145, writing vond into
            ' puz5a and jumping to 151.
            puz1x.Text = "zaterdagavond"
            Audio.URL = "C:\Cyrono-cd\Geluiden\zaterdagavond.mp3"

            puz1.Text = "vond"
            puz2.Text = "dag"
            puz3.Text = "za"
            puz4.Text = "a"
            puz5.Text = "ter"
            puz6.Text = ""


        ElseIf lbTel2.Text = "151" Then
            ' dag occurs twice in the word but fills only one slot, so puz1 is clicked at two
            ' steps: 152 to 153 writes dag into puz2a, and 155 to 161 writes it into puz5a.
            puz1x.Text = "zondagnamiddag"
            Audio.URL = "C:\Cyrono-cd\Geluiden\zondagnamiddag.mp3"

            puz1.Text = "dag"
            puz2.Text = "zon"
            puz3.Text = "mid"
            puz4.Text = "na"
            puz5.Text = ""
            puz6.Text = ""


        ElseIf lbTel2.Text = "161" Then
            puz1x.Text = "herinneringen"
            Audio.URL = "C:\Cyrono-cd\Geluiden\herinneringen.mp3"

            puz1.Text = "in"
            puz2.Text = "gen"
            puz3.Text = "ne"
            puz4.Text = "her"
            puz5.Text = "rin"
            puz6.Text = ""


        ElseIf lbTel2.Text = "171" Then
            puz1x.Text = "teleurstellingen"
            Audio.URL = "C:\Cyrono-cd\Geluiden\teleurstellingen.mp3"

            puz1.Text = "lin"
            puz2.Text = "te"
            puz3.Text = "stel"
            puz4.Text = "leur"
            puz5.Text = "gen"
            puz6.Text = ""


        ElseIf lbTel2.Text = "181" Then
            ' Here puz1_Click accepts za at 182, and puz2_Click completes the word at 184 with
            ' hand and jumps to 191.
            puz1x.Text = "langzamerhand"
            Audio.URL = "C:\Cyrono-cd\Geluiden\langzamerhand.mp3"

            puz1.Text = "za"
            puz2.Text = "hand"
            puz3.Text = "lang"
            puz4.Text = "mer"
            puz5.Text = ""
            puz6.Text = ""


        ElseIf lbTel2.Text = "191" Then
            ' The repeated de is handled the same way, with puz1_Click accepting it twice in a
            ' row: 192 to 193 writes it into puz2a and 193 to 194 writes it into puz3a. Because
            ' 192 and 193 are separate branches of one ElseIf chain, one click moves only one
            ' step. At 195, puz2_Click writes gen into puz5a and moves the counter on to 196.
            puz1x.Text = "mededelingenbord"
            Audio.URL = "C:\Cyrono-cd\Geluiden\mededelingenbord.mp3"

            puz1.Text = "de"
            puz2.Text = "gen"
            puz3.Text = "me"
            puz4.Text = "lin"
            puz5.Text = "bord"
            puz6.Text = ""
        End If

    End Sub
End Class
