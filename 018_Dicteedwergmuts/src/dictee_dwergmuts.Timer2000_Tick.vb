' Runs one timed step of a spelling dictation exercise on this form. Each Tick turns the timer
' off, clears whatever answer feedback is showing, and moves on according to step counters held as
' text in the lbTel labels. Those counters decide which word box gets the highlight and focus,
' which word and number controls are revealed, and which sound file the audio player is pointed at
' for the auditory exercises. When a counter reads "100", the evaluation panel appears, a pass or
' fail mark is set from Totaal and op, the result is stored through resultaat_invoegen, and a
' picture and message are chosen. All state is shared through control properties and the form
' fields Totaal, op, Goed and Fout, so this handler only reacts to values other code on the form
' has already put there.
Imports System.Data.SqlServerCe
Partial Public Class dictee_dwergmuts
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Works out which answer was just judged from which goed feedback control is visible, then
    ''' reads the counters to decide the next prompt, highlight, reveal and sound.
    ''' </summary>
    Private Sub Timer2000_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2000.Tick
        ' The timer is switched off first, so each feedback state is handled once per Enabled
        ' cycle. Only the first branch below turns it back on.
        Timer2000.Enabled = False

        ' And binds tighter than Or, so this is true when goed2a is showing and woord10 holds any
        ' one of the three words. Those are the same words whose audio is loaded at counter value
        ' 19 in the three auditory lists below. In that case goed2a stays as it is, while the
        ' raad2 prompt and the text box tbx take over.
        If goed2a.Visible = True And woord10.Text = "schoonschrift" Or goed2a.Visible = True And woord10.Text = "spreekangst" Or goed2a.Visible = True And woord10.Text = "handdruk" Then
            btWoord.Visible = False
            raad2.Visible = True
            tbx.Focus()
            raad3.Visible = False
            woordx.Visible = False
            ' Re-enabling makes Timer2000 tick again while goed2a is still visible, so this branch
            ' repeats until something else hides goed2a or changes woord10.
            Timer2000.Enabled = True

            ' Jumping to sprong skips the feedback chain below, whose goed2a branches would
            ' otherwise hide goed2a and bring back btWoord.
            GoTo sprong
        End If

        ' Only the first matching feedback control is handled per tick, in this order: goed1,
        ' goed2, then goed1a, goed1b, goed2a and goed2b. The last four are each split on whether
        ' an auditory counter (lbTel7 to lbTel9) differs from "0". Each branch hides the feedback
        ' and its raad prompt, then writes the next instruction into raad0 with the name from
        ' tbNaam in front.
        If goed1.Visible = True Then
            goed1.Visible = False
            klikX.Visible = False
            raad1.Visible = False
            raad3.Visible = False
            raad0.Text = tbNaam.Text & ", klik op de juiste letters van het tweede deel."

        ElseIf goed2.Visible = True Then
            ' After goed2 the btOef button is offered, and raad0 asks for the next word.
            btOef.Visible = True
            goed2.Visible = False
            klikX.Visible = False
            raad2.Visible = False
            raad3.Visible = False
            raad0.Text = tbNaam.Text & ", klik nu op  VOLGEND  WOORD."
        ElseIf goed1a.Visible = True And lbTel7.Text <> "0" Or
            goed1a.Visible = True And lbTel8.Text <> "0" Or
            goed1a.Visible = True And lbTel9.Text <> "0" Then
            ' Because And binds tighter than Or, this branch needs goed1a visible and at least one
            ' of lbTel7, lbTel8 or lbTel9 not "0". The auditory exercises then get Panel2a to type
            ' the second part.
            goed1a.Visible = False
            raad1.Visible = False
            Panel2a.Visible = True
            raad0.Text = tbNaam.Text & ", schrijf nu het tweede deel zonder fouten."
        ElseIf goed1b.Visible = True And lbTel7.Text <> "0" Or
            goed1b.Visible = True And lbTel8.Text <> "0" Or
            goed1b.Visible = True And lbTel9.Text <> "0" Then
            goed1b.Visible = False
            raad1.Visible = False
            Panel2a.Visible = True
            ' The auditory goed1b case also shows Panel2a, but asks the pupil to listen and write
            ' the whole word.
            raad0.Text = tbNaam.Text & ", luister goed naar het woord en schrijf het zonder fouten."

        ElseIf goed1a.Visible = True Then

            ' With every auditory counter at "0", goed1a only hides itself and raad1 and repeats
            ' the second-part instruction, without showing Panel2a.
            goed1a.Visible = False
            raad1.Visible = False
            raad0.Text = tbNaam.Text & ", schrijf nu het tweede deel zonder fouten."

        ElseIf goed1b.Visible = True Then

            goed1b.Visible = False
            raad1.Visible = False
            ' The non-auditory goed1b case brings back btWoord and empties raad0 instead of
            ' writing a new instruction.
            btWoord.Visible = True
            raad0.Text = ""

        ElseIf goed2a.Visible = True And lbTel7.Text <> "0" Or
            goed2a.Visible = True And lbTel8.Text <> "0" Or
            goed2a.Visible = True And lbTel9.Text <> "0" Then
            ' With an auditory counter active, goed2a also hides btWoord, so only Panel2a is
            ' offered for writing the next word.
            goed2a.Visible = False
            raad2.Visible = False
            btWoord.Visible = False
            Panel2a.Visible = True
            raad0.Text = tbNaam.Text & ", luister aandachtig naar het woord en schrijf het zonder fouten."
        ElseIf goed2a.Visible = True Then
            ' Without an active auditory counter, goed2a restores btWoord and clears raad0 instead
            ' of giving a new instruction.
            goed2a.Visible = False
            raad2.Visible = False
            btWoord.Visible = True
            raad0.Text = ""
        ElseIf goed2b.Visible = True And lbTel7.Text <> "0" Or
            goed2b.Visible = True And lbTel8.Text <> "0" Or
            goed2b.Visible = True And lbTel9.Text <> "0" Then
            ' goed2b is handled exactly like goed2a: the auditory case shows Panel2a and hides
            ' btWoord.
            goed2b.Visible = False
            raad2.Visible = False
            btWoord.Visible = False
            Panel2a.Visible = True
            raad0.Text = tbNaam.Text & ", luister aandachtig naar het woord en schrijf het zonder fouten."

        ElseIf goed2b.Visible = True Then
            ' As with goed2a, the non-auditory case brings btWoord back and clears the
            ' instruction.
            goed2b.Visible = False
            raad2.Visible = False
            btWoord.Visible = True
            raad0.Text = ""
        End If

' Everything from here on runs on every tick, including after the jump from the final-word case.
sprong:
        ' Highlight chain for counters lbTel4 to lbTel9. Each value from 2 to 21 colours the box
        ' just finished LemonChiffon and the next one LightYellow, walking through woord1,
        ' woord1a, woord2, woord2a and so on. Even values land on an a-box and give it focus. For
        ' example, lbTel5 = "6" marks woord3 done, highlights woord3a and focuses it. Counters
        ' lbTel1 to lbTel3 are not read in this chain.
        If lbTel4.Text = "2" Or lbTel5.Text = "2" Or lbTel6.Text = "2" Or
            lbTel7.Text = "2" Or lbTel8.Text = "2" Or lbTel9.Text = "2" _
                Then
            woord1.BackColor = Color.LemonChiffon
            woord1a.BackColor = Color.LightYellow
            woord1a.Focus()

        ElseIf lbTel4.Text = "3" Or lbTel5.Text = "3" Or lbTel6.Text = "3" Or
            lbTel7.Text = "3" Or lbTel8.Text = "3" Or lbTel9.Text = "3" Then
            woord1a.BackColor = Color.LemonChiffon
            ' Odd values do not move the focus here. For the auditory counters, the reveal chain
            ' further down focuses woordN instead.
            woord2.BackColor = Color.LightYellow

        ElseIf lbTel4.Text = "4" Or lbTel5.Text = "4" Or lbTel6.Text = "4" Or
            lbTel7.Text = "4" Or lbTel8.Text = "4" Or lbTel9.Text = "4" Then
            woord2.BackColor = Color.LemonChiffon
            woord2a.BackColor = Color.LightYellow
            woord2a.Focus()

        ElseIf lbTel4.Text = "5" Or lbTel5.Text = "5" Or lbTel6.Text = "5" Or
            lbTel7.Text = "5" Or lbTel8.Text = "5" Or lbTel9.Text = "5" Then
            woord2a.BackColor = Color.LemonChiffon
            woord3.BackColor = Color.LightYellow

        ElseIf lbTel4.Text = "6" Or lbTel5.Text = "6" Or lbTel6.Text = "6" Or
            lbTel7.Text = "6" Or lbTel8.Text = "6" Or lbTel9.Text = "6" Then
            woord3.BackColor = Color.LemonChiffon
            woord3a.BackColor = Color.LightYellow
            woord3a.Focus()

        ElseIf lbTel4.Text = "7" Or lbTel5.Text = "7" Or lbTel6.Text = "7" Or
            lbTel7.Text = "7" Or lbTel8.Text = "7" Or lbTel9.Text = "7" Then
            woord3a.BackColor = Color.LemonChiffon
            woord4.BackColor = Color.LightYellow

        ElseIf lbTel4.Text = "8" Or lbTel5.Text = "8" Or lbTel6.Text = "8" Or
            lbTel7.Text = "8" Or lbTel8.Text = "8" Or lbTel9.Text = "8" Then
            woord4.BackColor = Color.LemonChiffon
            woord4a.BackColor = Color.LightYellow
            woord4a.Focus()

        ElseIf lbTel4.Text = "9" Or lbTel5.Text = "9" Or lbTel6.Text = "9" Or
            lbTel7.Text = "9" Or lbTel8.Text = "9" Or lbTel9.Text = "9" Then
            woord4a.BackColor = Color.LemonChiffon
            woord5.BackColor = Color.LightYellow

        ElseIf lbTel4.Text = "10" Or lbTel5.Text = "10" Or lbTel6.Text = "10" Or
            lbTel7.Text = "10" Or lbTel8.Text = "10" Or lbTel9.Text = "10" Then
            woord5.BackColor = Color.LemonChiffon
            woord5a.BackColor = Color.LightYellow
            woord5a.Focus()

        ElseIf lbTel4.Text = "11" Or lbTel5.Text = "11" Or lbTel6.Text = "11" Or
            lbTel7.Text = "11" Or lbTel8.Text = "11" Or lbTel9.Text = "11" Then
            woord5a.BackColor = Color.LemonChiffon
            woord6.BackColor = Color.LightYellow

        ElseIf lbTel4.Text = "12" Or lbTel5.Text = "12" Or lbTel6.Text = "12" Or
            lbTel7.Text = "12" Or lbTel8.Text = "12" Or lbTel9.Text = "12" Then
            woord6.BackColor = Color.LemonChiffon
            woord6a.BackColor = Color.LightYellow
            woord6a.Focus()

        ElseIf lbTel4.Text = "13" Or lbTel5.Text = "13" Or lbTel6.Text = "13" Or
            lbTel7.Text = "13" Or lbTel8.Text = "13" Or lbTel9.Text = "13" Then
            woord6a.BackColor = Color.LemonChiffon
            woord7.BackColor = Color.LightYellow

        ElseIf lbTel4.Text = "14" Or lbTel5.Text = "14" Or lbTel6.Text = "14" Or
            lbTel7.Text = "14" Or lbTel8.Text = "14" Or lbTel9.Text = "14" Then
            woord7.BackColor = Color.LemonChiffon
            woord7a.BackColor = Color.LightYellow
            woord7a.Focus()

        ElseIf lbTel4.Text = "15" Or lbTel5.Text = "15" Or lbTel6.Text = "15" Or
            lbTel7.Text = "15" Or lbTel8.Text = "15" Or lbTel9.Text = "15" Then
            woord7a.BackColor = Color.LemonChiffon
            woord8.BackColor = Color.LightYellow

        ElseIf lbTel4.Text = "16" Or lbTel5.Text = "16" Or lbTel6.Text = "16" Or
            lbTel7.Text = "16" Or lbTel8.Text = "16" Or lbTel9.Text = "16" Then
            woord8.BackColor = Color.LemonChiffon
            woord8a.BackColor = Color.LightYellow
            woord8a.Focus()

        ElseIf lbTel4.Text = "17" Or lbTel5.Text = "17" Or lbTel6.Text = "17" Or
            lbTel7.Text = "17" Or lbTel8.Text = "17" Or lbTel9.Text = "17" Then
            woord8a.BackColor = Color.LemonChiffon
            woord9.BackColor = Color.LightYellow

        ElseIf lbTel4.Text = "18" Or lbTel5.Text = "18" Or lbTel6.Text = "18" Or
            lbTel7.Text = "18" Or lbTel8.Text = "18" Or lbTel9.Text = "18" Then
            woord9.BackColor = Color.LemonChiffon
            woord9a.BackColor = Color.LightYellow
            woord9a.Focus()

        ElseIf lbTel4.Text = "19" Or lbTel5.Text = "19" Or lbTel6.Text = "19" Or
            lbTel7.Text = "19" Or lbTel8.Text = "19" Or lbTel9.Text = "19" Then
            woord9a.BackColor = Color.LemonChiffon
            woord10.BackColor = Color.LightYellow

        ElseIf lbTel4.Text = "20" Or lbTel5.Text = "20" Or lbTel6.Text = "20" Or
            lbTel7.Text = "20" Or lbTel8.Text = "20" Or lbTel9.Text = "20" Then
            woord10.BackColor = Color.LemonChiffon
            woord10a.BackColor = Color.LightYellow
            woord10a.Focus()

        ElseIf lbTel4.Text = "21" Or lbTel5.Text = "21" Or lbTel6.Text = "21" Or
            lbTel7.Text = "21" Or lbTel8.Text = "21" Or lbTel9.Text = "21" Then
            ' At 21 there is no next box, so only woord10a is marked done and nothing new is
            ' highlighted.
            woord10a.BackColor = Color.LemonChiffon
        End If

        ' When any of lbTel4 to lbTel9 reaches 21, the first pass over all ten words is over. The
        ' b answer boxes are emptied, every word and number control is hidden, and Timer5000 is
        ' enabled. This block must stay before the auditory reveal chain below, which for 21 shows
        ' nr1 and woord1b again after everything is hidden here.
        If lbTel4.Text = "21" Or lbTel7.Text = "21" Or
           lbTel5.Text = "21" Or lbTel8.Text = "21" Or
           lbTel6.Text = "21" Or lbTel9.Text = "21" Then


            Panel2a.Visible = False
            btWoord.Visible = True
            raad2.Visible = False
            ' Emptying woord1b to woord10b here means the boxes revealed one by one at counter
            ' values 21 to 30 start blank.
            woord1b.Text = ""
            woord2b.Text = ""
            woord3b.Text = ""
            woord4b.Text = ""
            woord5b.Text = ""
            woord6b.Text = ""
            woord7b.Text = ""
            woord8b.Text = ""
            woord9b.Text = ""
            woord10b.Text = ""
            woord1.Visible = False
            woord2.Visible = False
            woord3.Visible = False
            woord4.Visible = False
            woord5.Visible = False
            woord6.Visible = False
            woord7.Visible = False
            woord8.Visible = False
            woord9.Visible = False
            woord10.Visible = False
            woord1a.Visible = False
            woord2a.Visible = False
            woord3a.Visible = False
            woord4a.Visible = False
            woord5a.Visible = False
            woord6a.Visible = False
            woord7a.Visible = False
            woord8a.Visible = False
            woord9a.Visible = False
            woord10a.Visible = False
            nr1.Visible = False
            nr2.Visible = False
            nr3.Visible = False
            nr4.Visible = False
            nr5.Visible = False
            nr6.Visible = False
            nr7.Visible = False
            nr8.Visible = False
            nr9.Visible = False
            nr10.Visible = False

            ' Within this handler Timer5000 is started only here, so it runs only after a counter
            ' from 4 to 9 has reached 21.
            Timer5000.Enabled = True
        End If

        ' For the auditory exercises, the typing panel comes back at 21 and btWoord is hidden
        ' again. This undoes those two settings from the block above for counters 7 to 9 only.
        If lbTel7.Text = "21" Or lbTel8.Text = "21" Or lbTel9.Text = "21" Then
            nr1.Visible = False
            btWoord.Visible = False
            Panel2a.Visible = True
        End If

        ' Reveal chain for the auditory counters lbTel7 to lbTel9. Odd values 3 to 19 reveal
        ' numbered pair N (nrN, woordN, woordNa) at value 2N−1 and focus woordN, while even values
        ' 2 to 20 focus the matching a-box. Values 21 to 30 reveal one b box each, at index value
        ' minus 20. For example, lbTel8 = "23" shows nr3 and woord3b and focuses woord3b.
        If lbTel7.Text = "2" Or lbTel8.Text = "2" Or lbTel9.Text = "2" Then
            woord1a.Focus()
        ElseIf lbTel7.Text = "3" Or lbTel8.Text = "3" Or lbTel9.Text = "3" Then
            nr2.Visible = True
            woord2.Visible = True
            woord2a.Visible = True
            woord2.Focus()

        ElseIf lbTel7.Text = "4" Or lbTel8.Text = "4" Or lbTel9.Text = "4" Then
            woord2a.Focus()
        ElseIf lbTel7.Text = "5" Or lbTel8.Text = "5" Or lbTel9.Text = "5" Then
            nr3.Visible = True
            woord3.Visible = True
            woord3.Focus()
            woord3a.Visible = True

        ElseIf lbTel7.Text = "6" Or lbTel8.Text = "6" Or lbTel9.Text = "6" Then
            woord3a.Focus()
        ElseIf lbTel7.Text = "7" Or lbTel8.Text = "7" Or lbTel9.Text = "7" Then
            nr4.Visible = True
            woord4.Visible = True
            woord4.Focus()
            woord4a.Visible = True

        ElseIf lbTel7.Text = "8" Or lbTel8.Text = "8" Or lbTel9.Text = "8" Then
            woord4a.Focus()
        ElseIf lbTel7.Text = "9" Or lbTel8.Text = "9" Or lbTel9.Text = "9" Then
            nr5.Visible = True
            woord5.Visible = True
            woord5.Focus()
            woord5a.Visible = True

        ElseIf lbTel7.Text = "10" Or lbTel8.Text = "10" Or lbTel9.Text = "10" Then
            woord5a.Focus()
        ElseIf lbTel7.Text = "11" Or lbTel8.Text = "11" Or lbTel9.Text = "11" Then
            nr6.Visible = True
            woord6.Visible = True
            woord6.Focus()
            woord6a.Visible = True

        ElseIf lbTel7.Text = "12" Or lbTel8.Text = "12" Or lbTel9.Text = "12" Then
            woord6a.Focus()
        ElseIf lbTel7.Text = "13" Or lbTel8.Text = "13" Or lbTel9.Text = "13" Then
            nr7.Visible = True
            woord7.Visible = True
            woord7.Focus()
            woord7a.Visible = True

        ElseIf lbTel7.Text = "14" Or lbTel8.Text = "14" Or lbTel9.Text = "14" Then
            woord7a.Focus()
        ElseIf lbTel7.Text = "15" Or lbTel8.Text = "15" Or lbTel9.Text = "15" Then
            nr8.Visible = True
            woord8.Visible = True
            woord8.Focus()
            woord8a.Visible = True

        ElseIf lbTel7.Text = "16" Or lbTel8.Text = "16" Or lbTel9.Text = "16" Then
            woord8a.Focus()
        ElseIf lbTel7.Text = "17" Or lbTel8.Text = "17" Or lbTel9.Text = "17" Then
            nr9.Visible = True
            woord9.Visible = True
            woord9.Focus()
            woord9a.Visible = True

        ElseIf lbTel7.Text = "18" Or lbTel8.Text = "18" Or lbTel9.Text = "18" Then
            woord9a.Focus()
        ElseIf lbTel7.Text = "19" Or lbTel8.Text = "19" Or lbTel9.Text = "19" Then
            nr10.Visible = True
            woord10.Visible = True
            ' At 19 the last pair, woord10 and woord10a, becomes visible. The next odd step, 21,
            ' already belongs to the second round.
            woord10.Focus()
            woord10a.Visible = True

        ElseIf lbTel7.Text = "20" Or lbTel8.Text = "20" Or lbTel9.Text = "20" Then
            woord10a.Focus()
        ElseIf lbTel7.Text = "21" Or lbTel8.Text = "21" Or lbTel9.Text = "21" Then
            ' Value 21 starts the second round at woord1b and shows nr1 again, which the block
            ' above hid on the same tick.
            nr1.Visible = True
            woord1b.Visible = True
            woord1b.Focus()
        ElseIf lbTel7.Text = "22" Or lbTel8.Text = "22" Or lbTel9.Text = "22" Then
            nr2.Visible = True
            woord2b.Visible = True
            woord2b.Focus()
        ElseIf lbTel7.Text = "23" Or lbTel8.Text = "23" Or lbTel9.Text = "23" Then
            nr3.Visible = True
            woord3b.Visible = True
            woord3b.Focus()
        ElseIf lbTel7.Text = "24" Or lbTel8.Text = "24" Or lbTel9.Text = "24" Then
            nr4.Visible = True
            woord4b.Visible = True
            woord4b.Focus()
        ElseIf lbTel7.Text = "25" Or lbTel8.Text = "25" Or lbTel9.Text = "25" Then
            nr5.Visible = True
            woord5b.Visible = True
            woord5b.Focus()
        ElseIf lbTel7.Text = "26" Or lbTel8.Text = "26" Or lbTel9.Text = "26" Then
            nr6.Visible = True
            woord6b.Visible = True
            woord6b.Focus()
        ElseIf lbTel7.Text = "27" Or lbTel8.Text = "27" Or lbTel9.Text = "27" Then
            nr7.Visible = True
            woord7b.Visible = True
            woord7b.Focus()
        ElseIf lbTel7.Text = "28" Or lbTel8.Text = "28" Or lbTel9.Text = "28" Then
            nr8.Visible = True
            woord8b.Visible = True
            woord8b.Focus()
        ElseIf lbTel7.Text = "29" Or lbTel8.Text = "29" Or lbTel9.Text = "29" Then
            nr9.Visible = True
            woord9b.Visible = True
            woord9b.Focus()
        ElseIf lbTel7.Text = "30" Or lbTel8.Text = "30" Or lbTel9.Text = "30" Then
            nr10.Visible = True
            woord10b.Visible = True
            woord10b.Focus()
        End If

        'audio leerling

        If lbTel7.Text = "3" Then
            ' Each auditory counter has its own list of sound files. Odd values 3 to 19 load the
            ' word whose numbered pair is revealed at that value, and values 21 to 30 load the
            ' words for the b boxes. A value with no match leaves audio.URL unchanged, so the
            ' player keeps its previous file.
            audio.URL = ("C:\Cyrono-cd\Geluiden\dwergmuts.mp3")
        ElseIf lbTel7.Text = "5" Then
            audio.URL = ("C:\Cyrono-cd\Geluiden\fietspomp.mp3")
        ElseIf lbTel7.Text = "7" Then
            audio.URL = ("C:\Cyrono-cd\Geluiden\fruitschaal.mp3")
        ElseIf lbTel7.Text = "9" Then
            audio.URL = ("C:\Cyrono-cd\Geluiden\nachtrust.mp3")
        ElseIf lbTel7.Text = "11" Then
            audio.URL = ("C:\Cyrono-cd\Geluiden\zwembroek.mp3")
        ElseIf lbTel7.Text = "13" Then
            audio.URL = ("C:\Cyrono-cd\Geluiden\verfkwast.mp3")
        ElseIf lbTel7.Text = "15" Then
            audio.URL = ("C:\Cyrono-cd\Geluiden\viltstift.mp3")
        ElseIf lbTel7.Text = "17" Then
            audio.URL = ("C:\Cyrono-cd\Geluiden\kletspraat.mp3")
        ElseIf lbTel7.Text = "19" Then
            audio.URL = ("C:\Cyrono-cd\Geluiden\schoonschrift.mp3")

            'oefenen
        ElseIf lbTel7.Text = "21" Then
            ' Value 21 loads the file for woord1b. From 22 on, each value 20+N gives the same file
            ' as value 2N−1, so woordNb is dictated with the word that was shown as woordN. For
            ' example, 24 and 7 both load fruitschaal.
            audio.URL = ("C:\Cyrono-cd\Geluiden\melkfles.mp3")
        ElseIf lbTel7.Text = "22" Then
            audio.URL = ("C:\Cyrono-cd\Geluiden\dwergmuts.mp3")
        ElseIf lbTel7.Text = "23" Then
            audio.URL = ("C:\Cyrono-cd\Geluiden\fietspomp.mp3")
        ElseIf lbTel7.Text = "24" Then
            audio.URL = ("C:\Cyrono-cd\Geluiden\fruitschaal.mp3")
        ElseIf lbTel7.Text = "25" Then
            audio.URL = ("C:\Cyrono-cd\Geluiden\nachtrust.mp3")
        ElseIf lbTel7.Text = "26" Then
            audio.URL = ("C:\Cyrono-cd\Geluiden\zwembroek.mp3")
        ElseIf lbTel7.Text = "27" Then
            audio.URL = ("C:\Cyrono-cd\Geluiden\verfkwast.mp3")
        ElseIf lbTel7.Text = "28" Then
            audio.URL = ("C:\Cyrono-cd\Geluiden\viltstift.mp3")
        ElseIf lbTel7.Text = "29" Then
            audio.URL = ("C:\Cyrono-cd\Geluiden\kletspraat.mp3")
        ElseIf lbTel7.Text = "30" Then
            audio.URL = ("C:\Cyrono-cd\Geluiden\schoonschrift.mp3")
        End If

        ' The three lists are separate If blocks, not one ElseIf chain. If more than one counter
        ' matched, the later assignment would win: lbTel9 over lbTel8 over lbTel7. With a single
        ' active auditory counter, only its own list applies.
        If lbTel8.Text = "3" Then
            audio.URL = ("C:\Cyrono-cd\Geluiden\herfststorm.mp3")
        ElseIf lbTel8.Text = "5" Then
            audio.URL = ("C:\Cyrono-cd\Geluiden\borststreek.mp3")
        ElseIf lbTel8.Text = "7" Then
            audio.URL = ("C:\Cyrono-cd\Geluiden\springplank.mp3")
        ElseIf lbTel8.Text = "9" Then
            audio.URL = ("C:\Cyrono-cd\Geluiden\inktvlek.mp3")
        ElseIf lbTel8.Text = "11" Then
            audio.URL = ("C:\Cyrono-cd\Geluiden\koortsdroom.mp3")
        ElseIf lbTel8.Text = "13" Then
            audio.URL = ("C:\Cyrono-cd\Geluiden\lichtstraal.mp3")
        ElseIf lbTel8.Text = "15" Then
            audio.URL = ("C:\Cyrono-cd\Geluiden\straatdienst.mp3")
        ElseIf lbTel8.Text = "17" Then
            audio.URL = ("C:\Cyrono-cd\Geluiden\strafschop.mp3")
        ElseIf lbTel8.Text = "19" Then
            audio.URL = ("C:\Cyrono-cd\Geluiden\spreekangst.mp3")

            'oefenen
        ElseIf lbTel8.Text = "21" Then
            audio.URL = ("C:\Cyrono-cd\Geluiden\kerstmarkt.mp3")
        ElseIf lbTel8.Text = "22" Then
            audio.URL = ("C:\Cyrono-cd\Geluiden\herfststorm.mp3")
        ElseIf lbTel8.Text = "23" Then
            audio.URL = ("C:\Cyrono-cd\Geluiden\borststreek.mp3")
        ElseIf lbTel8.Text = "24" Then
            audio.URL = ("C:\Cyrono-cd\Geluiden\springplank.mp3")
        ElseIf lbTel8.Text = "25" Then
            audio.URL = ("C:\Cyrono-cd\Geluiden\inktvlek.mp3")
        ElseIf lbTel8.Text = "26" Then
            audio.URL = ("C:\Cyrono-cd\Geluiden\koortsdroom.mp3")
        ElseIf lbTel8.Text = "27" Then
            audio.URL = ("C:\Cyrono-cd\Geluiden\lichtstraal.mp3")
        ElseIf lbTel8.Text = "28" Then
            audio.URL = ("C:\Cyrono-cd\Geluiden\straatdienst.mp3")
        ElseIf lbTel8.Text = "29" Then
            audio.URL = ("C:\Cyrono-cd\Geluiden\strafschop.mp3")
        ElseIf lbTel8.Text = "30" Then
            audio.URL = ("C:\Cyrono-cd\Geluiden\spreekangst.mp3")
        End If

        ' Same layout as the two lists above: value 2N−1 and value 20+N share a file, and 21 has a
        ' file of its own.
        If lbTel9.Text = "3" Then
            audio.URL = ("C:\Cyrono-cd\Geluiden\sneeuwwit.mp3")
        ElseIf lbTel9.Text = "5" Then
            audio.URL = ("C:\Cyrono-cd\Geluiden\fruittaart.mp3")
        ElseIf lbTel9.Text = "7" Then
            audio.URL = ("C:\Cyrono-cd\Geluiden\kruisspin.mp3")
        ElseIf lbTel9.Text = "9" Then
            audio.URL = ("C:\Cyrono-cd\Geluiden\handdoek.mp3")
        ElseIf lbTel9.Text = "11" Then
            audio.URL = ("C:\Cyrono-cd\Geluiden\melkkoe.mp3")
        ElseIf lbTel9.Text = "13" Then
            audio.URL = ("C:\Cyrono-cd\Geluiden\voorrang.mp3")
        ElseIf lbTel9.Text = "15" Then
            audio.URL = ("C:\Cyrono-cd\Geluiden\muisstil.mp3")
        ElseIf lbTel9.Text = "17" Then
            audio.URL = ("C:\Cyrono-cd\Geluiden\fluittoon.mp3")
        ElseIf lbTel9.Text = "19" Then
            audio.URL = ("C:\Cyrono-cd\Geluiden\handdruk.mp3")

            'oefenen 
        ElseIf lbTel9.Text = "21" Then
            audio.URL = ("C:\Cyrono-cd\Geluiden\berggids.mp3")
        ElseIf lbTel9.Text = "22" Then
            audio.URL = ("C:\Cyrono-cd\Geluiden\sneeuwwit.mp3")
        ElseIf lbTel9.Text = "23" Then
            audio.URL = ("C:\Cyrono-cd\Geluiden\fruittaart.mp3")
        ElseIf lbTel9.Text = "24" Then
            audio.URL = ("C:\Cyrono-cd\Geluiden\kruisspin.mp3")
        ElseIf lbTel9.Text = "25" Then
            audio.URL = ("C:\Cyrono-cd\Geluiden\handdoek.mp3")
        ElseIf lbTel9.Text = "26" Then
            audio.URL = ("C:\Cyrono-cd\Geluiden\melkkoe.mp3")
        ElseIf lbTel9.Text = "27" Then
            audio.URL = ("C:\Cyrono-cd\Geluiden\voorrang.mp3")
        ElseIf lbTel9.Text = "28" Then
            audio.URL = ("C:\Cyrono-cd\Geluiden\muisstil.mp3")
        ElseIf lbTel9.Text = "29" Then
            audio.URL = ("C:\Cyrono-cd\Geluiden\fluittoon.mp3")
        ElseIf lbTel9.Text = "30" Then
            audio.URL = ("C:\Cyrono-cd\Geluiden\handdruk.mp3")
        End If


        ' Any counter at "100" marks the end of an exercise. The evaluation panel then replaces
        ' the feedback, the prompts and the three work panels, and the blocks below grade and
        ' store that exercise.
        If lbTel1.Text = "100" Or lbTel2.Text = "100" Or lbTel3.Text = "100" Or
            lbTel4.Text = "100" Or lbTel5.Text = "100" Or lbTel6.Text = "100" Or
            lbTel7.Text = "100" Or lbTel8.Text = "100" Or lbTel9.Text = "100" Then

            evaluatiepanel.Visible = True
            goed2.Visible = False
            raad1.Visible = False
            raad2.Visible = False
            Panel1.Visible = False
            Panel2.Visible = False
            Panel2a.Visible = False
        End If


        ' Pass or fail mark. And binds tighter than Or, so each line pairs a finished counter with
        ' its own limits. Counters 1 to 3 use Totaal "20" and fail from op "24"; counters 4 to 9
        ' use Totaal "30" and fail from op "35". Read together with the messages below, op rises
        ' by one above Totaal per mistake, so the short exercises fail at four mistakes and the
        ' long ones at five.
        If lbTel1.Text = "100" And Totaal = "20" And op >= "24" Or
           lbTel2.Text = "100" And Totaal = "20" And op >= "24" Or
           lbTel3.Text = "100" And Totaal = "20" And op >= "24" Or
           lbTel4.Text = "100" And Totaal = "30" And op >= "35" Or
           lbTel5.Text = "100" And Totaal = "30" And op >= "35" Or
           lbTel6.Text = "100" And Totaal = "30" And op >= "35" Or
           lbTel7.Text = "100" And Totaal = "30" And op >= "35" Or
           lbTel8.Text = "100" And Totaal = "30" And op >= "35" Or
           lbTel9.Text = "100" And Totaal = "30" And op >= "35" Then
            voldoende.Text = "-"
            audio1.URL = ("C:\Cyrono-cd\Geluiden\Media\logoff.wav")

        ElseIf lbTel1.Text = "100" Or lbTel2.Text = "100" Or lbTel3.Text = "100" Or
            lbTel4.Text = "100" Or lbTel5.Text = "100" Or lbTel6.Text = "100" Or
            lbTel7.Text = "100" Or lbTel8.Text = "100" Or lbTel9.Text = "100" Then
            ' This branch catches every other finished counter, including one whose Totaal does
            ' not match its group, because it only tests for "100".
            voldoende.Text = "+"
            audio1.URL = ("C:\Cyrono-cd\Geluiden\Media\Clap.wav")
        End If


        ' Stores the result once, for the first finished counter in order 1 to 9 whose Totaal
        ' matches its group. It must come after the mark block above, because it passes
        ' voldoende.Text as the mark along with the family name, first name and the Goed and Fout
        ' totals.
        If lbTel1.Text = "100" And Totaal = "20" Then

            ' The word set named in each label is the same word whose file is loaded at value 21
            ' by the auditory counter of that set: MELKFLES for lbTel7, KERSTMARKT for lbTel8,
            ' BERGGIDS for lbTel9.
            resultaat_invoegen("1-DICTEE-3 MELKFLES--letters aanklikken", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text)
        ElseIf lbTel2.Text = "100" And Totaal = "20" Then

            resultaat_invoegen("2-DICTEE-3 KERSTMARKT--letters aanklikken", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text)
        ElseIf lbTel3.Text = "100" And Totaal = "20" Then

            resultaat_invoegen("3-DICTEE-3 BERGGIDS--letters aanklikken", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text)
        ElseIf lbTel4.Text = "100" And Totaal = "30" Then

            resultaat_invoegen("4-DICTEE-3 MELKFLES--visueel dictee", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text)
        ElseIf lbTel5.Text = "100" And Totaal = "30" Then

            resultaat_invoegen("5-DICTEE-3 KERSTMARKT--visueel dictee", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text)
        ElseIf lbTel6.Text = "100" And Totaal = "30" Then

            resultaat_invoegen("6-DICTEE-3 BERGGIDS--visueel dictee", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text)
        ElseIf lbTel7.Text = "100" And Totaal = "30" Then

            resultaat_invoegen("7-DICTEE-3 MELKFLES--auditief dictee", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text)
        ElseIf lbTel8.Text = "100" And Totaal = "30" Then

            resultaat_invoegen("8-DICTEE-3 KERSTMARKT--auditief dictee", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text)
        ElseIf lbTel9.Text = "100" And Totaal = "30" Then

            resultaat_invoegen("9-DICTEE-3 BERGGIDS--auditief dictee", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text)
        End If

        ' Message chain: each finished counter shows one picture and fills lbEv1 and lbEv3
        ' according to op. picBlij covers zero or one mistake, picFier covers two or three (up to
        ' four for counters 4 to 9), and picSip covers the failing range. For example, lbTel4 =
        ' "100", Totaal = "30" and op = "34" show picFier with the four-mistakes text and point to
        ' menu item 5.
        If lbTel1.Text = "100" And Totaal = "20" And op = "20" Then
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 2."
        ElseIf lbTel1.Text = "100" And Totaal = "20" And op = "21" Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 2."
        ElseIf lbTel1.Text = "100" And Totaal = "20" And op = "22" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 2."
        ElseIf lbTel1.Text = "100" And Totaal = "20" And op = "23" Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 2."
        ElseIf lbTel1.Text = "100" And Totaal = "20" And op >= "24" Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 1."

        ElseIf lbTel2.Text = "100" And Totaal = "20" And op = "20" Then
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf lbTel2.Text = "100" And Totaal = "20" And op = "21" Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf lbTel2.Text = "100" And Totaal = "20" And op = "22" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf lbTel2.Text = "100" And Totaal = "20" And op = "23" Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf lbTel2.Text = "100" And Totaal = "20" And op >= "24" Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 2."

        ElseIf lbTel3.Text = "100" And Totaal = "20" And op = "20" Then
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf lbTel3.Text = "100" And Totaal = "20" And op = "21" Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf lbTel3.Text = "100" And Totaal = "20" And op = "22" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf lbTel3.Text = "100" And Totaal = "20" And op = "23" Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf lbTel3.Text = "100" And Totaal = "20" And op >= "24" Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 3."

        ElseIf lbTel4.Text = "100" And Totaal = "30" And op = "30" Then
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 5."
        ElseIf lbTel4.Text = "100" And Totaal = "30" And op = "31" Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 5."
        ElseIf lbTel4.Text = "100" And Totaal = "30" And op = "32" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 5."
        ElseIf lbTel4.Text = "100" And Totaal = "30" And op = "33" Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 5."
        ElseIf lbTel4.Text = "100" And Totaal = "30" And op = "34" Then
            picFier.Visible = True
            lbEv1.Text = "Vier   fouten ! Toch nog goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 5."
        ElseIf lbTel4.Text = "100" And Totaal = "30" And op >= "35" Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 4."

        ElseIf lbTel5.Text = "100" And Totaal = "30" And op = "30" Then
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 6."
        ElseIf lbTel5.Text = "100" And Totaal = "30" And op = "31" Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 6."
        ElseIf lbTel5.Text = "100" And Totaal = "30" And op = "32" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 6."
        ElseIf lbTel5.Text = "100" And Totaal = "30" And op = "33" Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 6."
        ElseIf lbTel5.Text = "100" And Totaal = "30" And op = "34" Then
            picFier.Visible = True
            lbEv1.Text = "Vier   fouten ! Toch nog goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 6."
        ElseIf lbTel5.Text = "100" And Totaal = "30" And op >= "35" Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 5."

        ElseIf lbTel6.Text = "100" And Totaal = "30" And op = "30" Then
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 7."
        ElseIf lbTel6.Text = "100" And Totaal = "30" And op = "31" Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 7."
        ElseIf lbTel6.Text = "100" And Totaal = "30" And op = "32" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 7."
        ElseIf lbTel6.Text = "100" And Totaal = "30" And op = "33" Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 7."
        ElseIf lbTel6.Text = "100" And Totaal = "30" And op = "34" Then
            picFier.Visible = True
            lbEv1.Text = "Vier   fouten ! Toch nog goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 7."
        ElseIf lbTel6.Text = "100" And Totaal = "30" And op >= "35" Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 6."

        ElseIf lbTel7.Text = "100" And Totaal = "30" And op = "30" Then
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 8."
        ElseIf lbTel7.Text = "100" And Totaal = "30" And op = "31" Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 8."
        ElseIf lbTel7.Text = "100" And Totaal = "30" And op = "32" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 8."
        ElseIf lbTel7.Text = "100" And Totaal = "30" And op = "33" Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 8."
        ElseIf lbTel7.Text = "100" And Totaal = "30" And op = "34" Then
            picFier.Visible = True
            lbEv1.Text = "Vier   fouten ! Toch nog goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 8."
        ElseIf lbTel7.Text = "100" And Totaal = "30" And op >= "35" Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 7."

        ElseIf lbTel8.Text = "100" And Totaal = "30" And op = "30" Then
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 9."
        ElseIf lbTel8.Text = "100" And Totaal = "30" And op = "31" Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 9."
        ElseIf lbTel8.Text = "100" And Totaal = "30" And op = "32" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 9."
        ElseIf lbTel8.Text = "100" And Totaal = "30" And op = "33" Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 9."
        ElseIf lbTel8.Text = "100" And Totaal = "30" And op = "34" Then
            picFier.Visible = True
            lbEv1.Text = "Vier   fouten ! Toch nog goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 9."
        ElseIf lbTel8.Text = "100" And Totaal = "30" And op >= "35" Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 8."

        ElseIf lbTel9.Text = "100" And Totaal = "30" And op = "30" Then
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Je mag stoppen."
        ElseIf lbTel9.Text = "100" And Totaal = "30" And op = "31" Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Je mag stoppen."
        ElseIf lbTel9.Text = "100" And Totaal = "30" And op = "32" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Goed gewerkt,"
            lbEv3.Text = "Je mag stoppen."
        ElseIf lbTel9.Text = "100" And Totaal = "30" And op = "33" Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Je mag stoppen."
        ElseIf lbTel9.Text = "100" And Totaal = "30" And op = "34" Then
            picFier.Visible = True
            lbEv1.Text = "Vier   fouten ! Toch nog goed gewerkt,"
            lbEv3.Text = "Je mag stoppen."
        ElseIf lbTel9.Text = "100" And Totaal = "30" And op >= "35" Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 9."
        End If

    End Sub

End Class
