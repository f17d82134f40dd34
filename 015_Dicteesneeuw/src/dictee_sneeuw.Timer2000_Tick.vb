' Advances the dictation exercises one step each time the one-shot Timer2000 fires. It clears the
' right/wrong feedback left by the previous answer and empties the word boxes halfway through a
' list. It then reveals and focuses the next word box and, for the listening exercises, loads the
' matching sound file. Progress comes only from the text of the counter labels lbTel1 to lbTel9
' and from the fields Totaal and op, since the handler keeps no local state. When a counter reads
' "200" the exercise ends: the evaluation panel appears, a pass or fail mark is set,
' resultaat_invoegen stores the result, and a message matched to op is displayed.
Imports WMPLib
Imports System.Data.sqlserverce

Partial Public Class dictee_sneeuw
    Inherits System.Windows.Forms.Form


    Private Sub Timer2000_Tick(sender As System.Object, e As System.EventArgs) Handles Timer2000.Tick
        ' Disabling the timer first makes each tick a single step; it fires again only if
        ' something re-enables it, and no path below turns it back on.
        Timer2000.Enabled = False

        'fouten met letteraanklikken
        If goed2a.Visible = True And woord10.Text = "kieuwen" Or goed2a.Visible = True And woord10.Text = "lawaai" Or goed2a.Visible = True And woord10.Text = "ruiker" Then
            btWoord.Visible = False
            raad2.Visible = False
            raad0.Text = ""
        ElseIf goed1.Visible = True Then
            goed1.Visible = False
            raad1.Visible = False
            btOef.Visible = True
            raad0.Text = ""
        ElseIf goed2.Visible = True Then
            goed2.Visible = False
            raad2.Visible = False
            btOef.Visible = True
            raad0.Text = ""
        ElseIf goed1a.Visible = True And lbTel4.Text <> "0" Or goed1a.Visible = True And lbTel5.Text <> "0" Or goed1a.Visible = True And lbTel6.Text <> "0" Then
            goed1a.Visible = False
            raad1.Visible = False
            btWoord.Visible = True
            raad0.Text = ""
        ElseIf goed2a.Visible = True And lbTel4.Text <> "0" Or goed2a.Visible = True And lbTel5.Text <> "0" Or goed2a.Visible = True And lbTel6.Text <> "0" Then
            goed2a.Visible = False
            raad2.Visible = False
            btWoord.Visible = True
            raad0.Text = ""
        ElseIf goed1a.Visible = True Then
            ' Reached only when goed1a or goed2a is visible while lbTel4, lbTel5 and lbTel6 all
            ' read "0". Panel2a is shown instead of btWoord, and raad0 keeps its text here.
            goed1a.Visible = False
            raad1.Visible = False
            Panel2a.Visible = True
        ElseIf goed2a.Visible = True Then
            goed2a.Visible = False
            raad2.Visible = False
            Panel2a.Visible = True
        End If


        ' Counter "101" is the halfway mark of a twenty-step list. The ten word boxes, woordx,
        ' woord and the number labels nr1 to nr10 are hidden, and the text boxes are emptied, so
        ' the second half reuses the same boxes. Only lbTel4 to lbTel9 are checked here.
        If lbTel4.Text = "101" Or lbTel5.Text = "101" Or lbTel6.Text = "101" Or lbTel7.Text = "101" Or lbTel8.Text = "101" Or lbTel9.Text = "101" Then
            Panel2a.Visible = False
            woord1.Text = ""
            woord2.Text = ""
            woord3.Text = ""
            woord4.Text = ""
            woord5.Text = ""
            woord6.Text = ""
            woord7.Text = ""
            woord8.Text = ""
            woord9.Text = ""
            woord10.Text = ""
            woordx.Text = ""
            woord.Visible = False
            woordx.Visible = False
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
            ' Colours go back to their starting state, with woord1 highlighted and the rest plain.
            ' Each reveal below then highlights only the box it opens.
            woord1.BackColor = Color.LightYellow
            woord2.BackColor = Color.LemonChiffon
            woord3.BackColor = Color.LemonChiffon
            woord4.BackColor = Color.LemonChiffon
            woord5.BackColor = Color.LemonChiffon
            woord6.BackColor = Color.LemonChiffon
            woord7.BackColor = Color.LemonChiffon
            woord8.BackColor = Color.LemonChiffon
            woord9.BackColor = Color.LemonChiffon
            woord10.BackColor = Color.LemonChiffon


        End If

        '<Tijdens test van sneeuw-oef: sneeuwauditiefdictee>

        If lbTel7.Text = "101" Or lbTel8.Text = "101" Or lbTel9.Text = "101" Then
            ' This runs after the reset above, which hid Panel2a. For the listening exercises
            ' Panel2a is shown again at "101"; for exercises 4 to 6 it stays hidden. Putting this
            ' block before the reset would leave the panel hidden for all of them.
            Panel2a.Visible = True
        End If

        If lbTel7.Text <> "0" Or lbTel8.Text <> "0" Or lbTel9.Text <> "0" Then
            ' Every non-zero listening counter rewrites the instruction, addressing the learner by
            ' tbNaam. This also replaces any text the feedback branches above left in raad0.
            raad0.Text = tbNaam.Text & ", luister aandachtig naar het woord en schrijf het zonder fouten."
        End If

        If lbTel7.Text = "11" Or lbTel8.Text = "11" Or lbTel9.Text = "11" Then
            ' Every ten counter steps open the next box: "11" opens woord2, "21" woord3, and so on
            ' up to "91" for woord10. The second half runs from "101" on woord1 to "191" on
            ' woord10. Only lbTel7 to lbTel9 drive this chain, and only the first matching value
            ' counts. Each reveal highlights the box, shows its nr label and moves focus there, so
            ' typing goes straight into it.
            woord2.BackColor = Color.LightYellow
            nr2.Visible = True
            woord2.Visible = True
            woord2.Focus()

        ElseIf lbTel7.Text = "21" Or lbTel8.Text = "21" Or lbTel9.Text = "21" Then
            woord3.BackColor = Color.LightYellow
            nr3.Visible = True
            woord3.Visible = True
            woord3.Focus()

        ElseIf lbTel7.Text = "31" Or lbTel8.Text = "31" Or lbTel9.Text = "31" Then
            woord4.BackColor = Color.LightYellow
            nr4.Visible = True
            woord4.Visible = True
            woord4.Focus()

        ElseIf lbTel7.Text = "41" Or lbTel8.Text = "41" Or lbTel9.Text = "41" Then
            woord5.BackColor = Color.LightYellow
            nr5.Visible = True
            woord5.Visible = True
            woord5.Focus()

        ElseIf lbTel7.Text = "51" Or lbTel8.Text = "51" Or lbTel9.Text = "51" Then
            woord6.BackColor = Color.LightYellow
            nr6.Visible = True
            woord6.Visible = True
            woord6.Focus()
        ElseIf lbTel7.Text = "61" Or lbTel8.Text = "61" Or lbTel9.Text = "61" Then
            woord7.BackColor = Color.LightYellow
            nr7.Visible = True
            woord7.Visible = True
            woord7.Focus()
        ElseIf lbTel7.Text = "71" Or lbTel8.Text = "71" Or lbTel9.Text = "71" Then
            woord8.BackColor = Color.LightYellow
            nr8.Visible = True
            woord8.Visible = True
            woord8.Focus()

        ElseIf lbTel7.Text = "81" Or lbTel8.Text = "81" Or lbTel9.Text = "81" Then
            woord9.BackColor = Color.LightYellow
            nr9.Visible = True
            woord9.Visible = True
            woord9.Focus()

        ElseIf lbTel7.Text = "91" Or lbTel8.Text = "91" Or lbTel9.Text = "91" Then
            woord10.BackColor = Color.LightYellow
            nr10.Visible = True
            woord10.Visible = True
            woord10.Focus()

            '</Tijdens test van sneeuw-oef: sneeuwauditiefdictee>


        ElseIf lbTel7.Text = "101" Or lbTel8.Text = "101" Or lbTel9.Text = "101" Then
            ' Word eleven starts again in woord1, which the reset block at "101" has just emptied
            ' and hidden.
            woord1.BackColor = Color.LightYellow
            nr1.Visible = True
            woord1.Visible = True
            woord1.Focus()
        ElseIf lbTel7.Text = "111" Or lbTel8.Text = "111" Or lbTel9.Text = "111" Then
            woord2.BackColor = Color.LightYellow
            nr2.Visible = True
            woord2.Visible = True
            woord2.Focus()

        ElseIf lbTel7.Text = "121" Or lbTel8.Text = "121" Or lbTel9.Text = "121" Then
            woord3.BackColor = Color.LightYellow
            nr3.Visible = True
            woord3.Visible = True
            woord3.Focus()

        ElseIf lbTel7.Text = "131" Or lbTel8.Text = "131" Or lbTel9.Text = "131" Then
            woord4.BackColor = Color.LightYellow
            nr4.Visible = True
            woord4.Visible = True
            woord4.Focus()

        ElseIf lbTel7.Text = "141" Or lbTel8.Text = "141" Or lbTel9.Text = "141" Then
            woord5.BackColor = Color.LightYellow
            nr5.Visible = True
            woord5.Visible = True
            woord5.Focus()

        ElseIf lbTel7.Text = "151" Or lbTel8.Text = "151" Or lbTel9.Text = "151" Then
            woord6.BackColor = Color.LightYellow
            nr6.Visible = True
            woord6.Visible = True
            woord6.Focus()

        ElseIf lbTel7.Text = "161" Or lbTel8.Text = "161" Or lbTel9.Text = "161" Then
            woord7.BackColor = Color.LightYellow
            nr7.Visible = True
            woord7.Visible = True
            woord7.Focus()

        ElseIf lbTel7.Text = "171" Or lbTel8.Text = "171" Or lbTel9.Text = "171" Then
            woord8.BackColor = Color.LightYellow
            nr8.Visible = True
            woord8.Visible = True
            woord8.Focus()

        ElseIf lbTel7.Text = "181" Or lbTel8.Text = "181" Or lbTel9.Text = "181" Then
            woord9.BackColor = Color.LightYellow
            nr9.Visible = True
            woord9.Visible = True
            woord9.Focus()

        ElseIf lbTel7.Text = "191" Or lbTel8.Text = "191" Or lbTel9.Text = "191" Then
            woord10.BackColor = Color.LightYellow
            nr10.Visible = True
            woord10.Visible = True
            woord10.Focus()
        End If
        If lbTel7.Text = "11" Then
            ' Assigning URL hands the file to the player. For counter value n×10+1 the file
            ' belongs to box n+1 opened above; for example, "41" loads meeuw.mp3 while woord5 is
            ' shown.
            audio.URL = "C:\Cyrono-cd\Geluiden\nieuws.mp3"
        ElseIf lbTel7.Text = "21" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\kieuw.mp3"
        ElseIf lbTel7.Text = "31" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\schreeuw.mp3"
        ElseIf lbTel7.Text = "41" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\meeuw.mp3"
        ElseIf lbTel7.Text = "51" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\nieuw.mp3"
        ElseIf lbTel7.Text = "61" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\geeuw.mp3"
        ElseIf lbTel7.Text = "71" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\spreeuw.mp3"
        ElseIf lbTel7.Text = "81" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\duw.mp3"
        ElseIf lbTel7.Text = "91" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\spuw.mp3"
        ElseIf lbTel7.Text = "101" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\duwtje.mp3"
        ElseIf lbTel7.Text = "111" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\opnieuw.mp3"
        ElseIf lbTel7.Text = "121" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\zeemeeuw.mp3"
        ElseIf lbTel7.Text = "131" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\ruwbouw.mp3"
        ElseIf lbTel7.Text = "141" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\nieuwjaar.mp3"
        ElseIf lbTel7.Text = "151" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\sneeuwman.mp3"
        ElseIf lbTel7.Text = "161" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\geeuwde.mp3"
        ElseIf lbTel7.Text = "171" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\sneeuwpret.mp3"
        ElseIf lbTel7.Text = "181" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\nieuwtje.mp3"
        ElseIf lbTel7.Text = "191" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\kieuwen.mp3"
        End If


        If lbTel8.Text = "11" Then
            ' The three chains for lbTel7, lbTel8 and lbTel9 are separate If blocks, not one
            ' ElseIf chain. If more than one counter matched, the last assignment made would be
            ' the one left in audio.URL.
            audio.URL = "C:\Cyrono-cd\Geluiden\mooi.mp3"
        ElseIf lbTel8.Text = "21" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\naait.mp3"
        ElseIf lbTel8.Text = "31" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\roeit.mp3"
        ElseIf lbTel8.Text = "41" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\schuin.mp3"
        ElseIf lbTel8.Text = "51" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\pruim.mp3"
        ElseIf lbTel8.Text = "61" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\gooit.mp3"
        ElseIf lbTel8.Text = "71" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\sproeit.mp3"
        ElseIf lbTel8.Text = "81" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\kraai.mp3"
        ElseIf lbTel8.Text = "91" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\zwaait.mp3"
        ElseIf lbTel8.Text = "101" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\moeial.mp3"
        ElseIf lbTel8.Text = "111" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\zaaitijd.mp3"
        ElseIf lbTel8.Text = "121" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\rijtuig.mp3"
        ElseIf lbTel8.Text = "131" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\dooiweer.mp3"
        ElseIf lbTel8.Text = "141" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\huisvuil.mp3"
        ElseIf lbTel8.Text = "151" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\roeiboot.mp3"
        ElseIf lbTel8.Text = "161" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\tuinman.mp3"
        ElseIf lbTel8.Text = "171" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\mooiste.mp3"
        ElseIf lbTel8.Text = "181" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\gooien.mp3"
        ElseIf lbTel8.Text = "191" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\lawaai.mp3"
        End If

        If lbTel9.Text = "11" Then
            ' Exercise 9 reuses some of exercise 7's files: nieuws at "11" and schreeuw at "31"
            ' match. nieuwtje appears in both, but at a different step ("131" here, "181" there).
            audio.URL = "C:\Cyrono-cd\Geluiden\nieuws.mp3"
        ElseIf lbTel9.Text = "21" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\dreun.mp3"
        ElseIf lbTel9.Text = "31" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\schreeuw.mp3"
        ElseIf lbTel9.Text = "41" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\schuw.mp3"
        ElseIf lbTel9.Text = "51" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\fruit.mp3"
        ElseIf lbTel9.Text = "61" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\thuis.mp3"
        ElseIf lbTel9.Text = "71" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\leuk.mp3"
        ElseIf lbTel9.Text = "81" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\buik.mp3"
        ElseIf lbTel9.Text = "91" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\geur.mp3"
        ElseIf lbTel9.Text = "101" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\sluwheid.mp3"
        ElseIf lbTel9.Text = "111" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\wijsneus.mp3"
        ElseIf lbTel9.Text = "121" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\sneeuwde.mp3"
        ElseIf lbTel9.Text = "131" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\nieuwtje.mp3"
        ElseIf lbTel9.Text = "141" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\geeuwen.mp3"
        ElseIf lbTel9.Text = "151" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\huismus.mp3"
        ElseIf lbTel9.Text = "161" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\neusbreuk.mp3"
        ElseIf lbTel9.Text = "171" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\duwde.mp3"
        ElseIf lbTel9.Text = "181" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\fluitje.mp3"
        ElseIf lbTel9.Text = "191" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\ruiker.mp3"
        End If

        'controle op dankwoord: evaluatiepanel
        If lbTel1.Text = "200" Or lbTel2.Text = "200" Or lbTel3.Text = "200" Or lbTel4.Text = "200" Or lbTel5.Text = "200" Or lbTel6.Text = "200" Or lbTel7.Text = "200" Or lbTel8.Text = "200" Or lbTel9.Text = "200" Then
            ' Any counter at "200" ends its exercise, including exercises 1 to 3, which the reveal
            ' and audio steps above do not handle. The feedback controls and Panel2 are hidden so
            ' that only the evaluation panel remains.
            evaluatiepanel.Visible = True
            goed2.Visible = False
            raad1.Visible = False
            raad2.Visible = False
            Panel2.Visible = False
        End If
        If lbTel1.Text = "200" And Totaal = "20" And op >= "23" _
         Or lbTel2.Text = "200" And Totaal = "20" And op >= "23" _
         Or lbTel3.Text = "200" And Totaal = "20" And op >= "23" _
         Or lbTel4.Text = "200" And Totaal = "20" And op >= "24" _
         Or lbTel5.Text = "200" And Totaal = "20" And op >= "24" _
         Or lbTel6.Text = "200" And Totaal = "20" And op >= "24" _
         Or lbTel7.Text = "200" And Totaal = "20" And op >= "24" _
         Or lbTel8.Text = "200" And Totaal = "20" And op >= "24" _
         Or lbTel9.Text = "200" And Totaal = "20" And op >= "24" Then 'voor de heropleiding<
            ' The fail threshold differs by exercise: 1 to 3 fail from op "23", and 4 to 9 from op
            ' "24". Because And binds tighter than Or, each continued line is one complete case. A
            ' fail sets "-" and plays logoff.wav. Otherwise any finished exercise gets "+" and
            ' Clap.wav, even when Totaal is not "20".
            voldoende.Text = "-"
            evaluatiepanel.Visible = True
            audio1.URL = "C:\Cyrono-cd\Geluiden\Media\logoff.wav"
        ElseIf lbTel1.Text = "200" Or lbTel2.Text = "200" Or lbTel3.Text = "200" Or lbTel4.Text = "200" Or lbTel5.Text = "200" Or lbTel6.Text = "200" Or lbTel7.Text = "200" Or lbTel8.Text = "200" Or lbTel9.Text = "200" Then '<En wanneer dit dankwoord verschijnt: goede beoordeling voor al de geziene oefeningen.
            voldoende.Text = "+"
            audio1.URL = "C:\Cyrono-cd\Geluiden\Media\Clap.wav"

        End If
        ' voldoende is set just above, so the mark stored with the exercise label, tbFam, tbNaam,
        ' Goed and Fout is the one computed in this tick. Only the first counter found at "200" is
        ' stored, and nothing is stored unless Totaal is "20".
        If lbTel1.Text = "200" And Totaal = "20" Then 'voor de gewone opleiding>
            resultaat_invoegen("1-DICTEE-2 EEUW-IEUW-UW--letters aanklikken", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text)
        ElseIf lbTel2.Text = "200" And Totaal = "20" Then
            resultaat_invoegen("2-DICTEE-2 UI-AAI-OOI-OEI--letters aanklikken", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text)
        ElseIf lbTel3.Text = "200" And Totaal = "20" Then
            resultaat_invoegen("3-DICTEE-2 UI-EU-EEU-IEU--letters aanklikken", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text)
        ElseIf lbTel4.Text = "200" And Totaal = "20" Then
            resultaat_invoegen("4-DICTEE-2 EEUW-IEUW-UW--visueel dictee", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text)
        ElseIf lbTel5.Text = "200" And Totaal = "20" Then
            resultaat_invoegen("5-DICTEE-2 UI-AAI-OOI-OEI--visueel dictee", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text)
        ElseIf lbTel6.Text = "200" And Totaal = "20" Then
            resultaat_invoegen("6-DICTEE-2 UI-EU-EEU-IEU--visueel dictee", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text)
        ElseIf lbTel7.Text = "200" And Totaal = "20" Then
            resultaat_invoegen("7-DICTEE-2 EEUW-IEUW-UW----auditief dictee", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text)
        ElseIf lbTel8.Text = "200" And Totaal = "20" Then
            resultaat_invoegen("8-DICTEE-2 UI-AAI-OOI-OEI--auditief dictee", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text)
        ElseIf lbTel9.Text = "200" And Totaal = "20" Then
            resultaat_invoegen("9-DICTEE-2 UI-EU-EEU-IEU--auditief dictee", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text)

        End If

        ' The messages count errors as op minus 20: "20" means none, "21" one, "22" two. A good
        ' result sends the menu on to the next exercise number, and a failed one to the same
        ' number again. In exercises 1 to 3, both "21" and "22" show picFier, and "23" or more
        ' fails.
        If lbTel1.Text = "200" And Totaal = "20" And op = "20" Then
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 2."

        ElseIf lbTel1.Text = "200" And Totaal = "20" And op = "21" Then
            picFier.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 2."

        ElseIf lbTel1.Text = "200" And Totaal = "20" And op = "22" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 2."
        ElseIf lbTel1.Text = "200" And Totaal = "20" And op >= "23" Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 1."

        ElseIf lbTel2.Text = "200" And Totaal = "20" And op = "20" Then
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."

        ElseIf lbTel2.Text = "200" And Totaal = "20" And op = "21" Then
            picFier.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."

        ElseIf lbTel2.Text = "200" And Totaal = "20" And op = "22" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf lbTel2.Text = "200" And Totaal = "20" And op >= "23" Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 2."

        ElseIf lbTel3.Text = "200" And Totaal = "20" And op = "20" Then
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf lbTel3.Text = "200" And Totaal = "20" And op = "21" Then
            picFier.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."

        ElseIf lbTel3.Text = "200" And Totaal = "20" And op = "22" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf lbTel3.Text = "200" And Totaal = "20" And op >= "23" Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 3."

        ElseIf lbTel4.Text = "200" And Totaal = "20" And op = "20" Then
            ' From exercise 4 on, one more error is allowed. Op "21" now shows picBlij, "23" gets
            ' its own three-error message with picFier, and only "24" or more fails, matching the
            ' voldoende threshold.
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 5."
        ElseIf lbTel4.Text = "200" And Totaal = "20" And op = "21" Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"

            lbEv3.Text = "Kies nu in het menu  nummer 5."
        ElseIf lbTel4.Text = "200" And Totaal = "20" And op = "22" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Toch goed gewerkt,"

            lbEv3.Text = "Kies nu in het menu  nummer 5."
        ElseIf lbTel4.Text = "200" And Totaal = "20" And op = "23" Then
            ' Example: exercise 4 finished with op "23" shows the three-error text and points to
            ' menu number 5. voldoende was already set to "+" because 23 is below that exercise's
            ' threshold of 24.
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"

            lbEv3.Text = "Kies nu in het menu  nummer 5."
        ElseIf lbTel4.Text = "200" And Totaal = "20" And op >= "24" Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 4."

        ElseIf lbTel5.Text = "200" And Totaal = "20" And op = "20" Then
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 6."
        ElseIf lbTel5.Text = "200" And Totaal = "20" And op = "21" Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"

            lbEv3.Text = "Kies nu in het menu  nummer 6."
        ElseIf lbTel5.Text = "200" And Totaal = "20" And op = "22" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Toch goed gewerkt,"

            lbEv3.Text = "Kies nu in het menu  nummer 6."
        ElseIf lbTel5.Text = "200" And Totaal = "20" And op = "23" Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"

            lbEv3.Text = "Kies nu in het menu  nummer 6."
        ElseIf lbTel5.Text = "200" And Totaal = "20" And op >= "24" Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 5."

        ElseIf lbTel6.Text = "200" And Totaal = "20" And op = "20" Then
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 7."
        ElseIf lbTel6.Text = "200" And Totaal = "20" And op = "21" Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"

            lbEv3.Text = "Kies nu in het menu  nummer 7."
        ElseIf lbTel6.Text = "200" And Totaal = "20" And op = "22" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Toch goed gewerkt,"

            lbEv3.Text = "Kies nu in het menu  nummer 7."
        ElseIf lbTel6.Text = "200" And Totaal = "20" And op = "23" Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"

            lbEv3.Text = "Kies nu in het menu  nummer 7."
        ElseIf lbTel6.Text = "200" And Totaal = "20" And op >= "24" Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 6."
        ElseIf lbTel7.Text = "200" And Totaal = "20" And op = "20" Then
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 8."

        ElseIf lbTel7.Text = "200" And Totaal = "20" And op = "21" Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"

            lbEv3.Text = "Kies nu in het menu  nummer 8."
        ElseIf lbTel7.Text = "200" And Totaal = "20" And op = "22" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Toch goed gewerkt,"

            lbEv3.Text = "Kies nu in het menu  nummer 8."
        ElseIf lbTel7.Text = "200" And Totaal = "20" And op = "23" Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"

            lbEv3.Text = "Kies nu in het menu  nummer 8."
        ElseIf lbTel7.Text = "200" And Totaal = "20" And op >= "24" Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 7."

        ElseIf lbTel8.Text = "200" And Totaal = "20" And op = "20" Then
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 9."

        ElseIf lbTel8.Text = "200" And Totaal = "20" And op = "21" Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 9."

        ElseIf lbTel8.Text = "200" And Totaal = "20" And op = "22" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Toch goed gewerkt,"

            lbEv3.Text = "Kies nu in het menu  nummer 9."

        ElseIf lbTel8.Text = "200" And Totaal = "20" And op = "23" Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 9."
        ElseIf lbTel8.Text = "200" And Totaal = "20" And op >= "24" Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 8."

        ElseIf lbTel9.Text = "200" And Totaal = "20" And op = "20" Then
            ' The last exercise has no next number, so a passing result says the learner may stop.
            ' A fail still sends them back to number 9.
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Je mag stoppen."

        ElseIf lbTel9.Text = "200" And Totaal = "20" And op = "21" Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Je mag stoppen."

        ElseIf lbTel9.Text = "200" And Totaal = "20" And op = "22" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Toch goed gewerkt,"

            lbEv3.Text = "Je mag stoppen."

        ElseIf lbTel9.Text = "200" And Totaal = "20" And op = "23" Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Je mag stoppen."
        ElseIf lbTel9.Text = "200" And Totaal = "20" And op >= "24" Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 9."
        End If
    End Sub


End Class
