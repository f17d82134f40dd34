' Moves the Tienreeks exercise screen on by one step and closes a finished series. The Tick
' handler first hides the feedback controls. It then reads counter labels held as text: lbTel3
' picks the next lbx number, while lbTel7 and lbTel8 pick the input box to highlight and focus.
' When any of lbTel1 to lbTel8 reaches its end value, the handler opens the evaluation panel,
' marks the result in voldoende, stores it through resultaat_invoegen, and shows a picture and
' message chosen from Totaal and op. All state lives in control texts and in the fields Totaal,
' op, Goed and Fout, so these must be updated before the timer fires.
Imports System.Windows.Forms
Imports System.Data.SqlServerCe
Imports System.Media ' om geluid af te spelen 
Imports System.IO ' om geluid af te lezen of weg te schrijven 
Imports Microsoft.Win32

Partial Public Class tienreeks
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs once per start: the timer is switched off first, and whatever starts it again decides
    ''' when the next step follows.
    ''' </summary>
    Private Sub Timer1500_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1500.Tick
        ' Nothing in this handler sets Enabled back to True, so each start gives exactly one pass
        ' through the steps below. Without this line they would repeat on every interval, focusing
        ' boxes again and storing a finished result again.
        Timer1500.Enabled = False

        ' Clears whichever feedback group (goed2/goed2a or goed1/goed1a) is showing and returns to
        ' the raad0 state. If both groups are visible, only the first is cleared.
        If goed2a.Visible = True Or goed2.Visible = True Then
            klikX.Visible = False
            goed2a.Visible = False
            goed2.Visible = False
            ' Each branch hides only the raad label of its own group: raad1 is left alone here and
            ' raad2 in the branch below, while raad0 is shown in both.
            raad2.Visible = False
            raad0.Visible = True
            getal.Text = "" 'getal verdwijnt
        ElseIf goed1a.Visible = True Or goed1.Visible = True Then
            klikX.Visible = False
            goed1a.Visible = False
            goed1.Visible = False
            raad0.Visible = True
            raad1.Visible = False
            getal.Text = "" 'getal verdwijnt
        End If

        '   door meerdere vragen
        If lbTel3.Text = "2" Then
            ' Each case sets lbx to a new number and blanks the lbNa label named after the number
            ' the previous case set. For example, at 3 lbx becomes 6 and lb4a is cleared because
            ' case 2 had set lbx to 4. Matching is on exact text, so a counter value with no case
            ' leaves lbx and all labels as they are.
            lbx.Text = "4"
            lb2a.Text = ""
        ElseIf lbTel3.Text = "3" Then
            lbx.Text = "6"
            lb4a.Text = ""
        ElseIf lbTel3.Text = "4" Then
            lbx.Text = "8"
            lb6a.Text = ""
        ElseIf lbTel3.Text = "5" Then
            lbx.Text = "10"
            lb8a.Text = ""
        ElseIf lbTel3.Text = "6" Then
            ' Every number set here lies between 1 and 10, and numbers recur. For example, 3 is
            ' set at 7, 11, 19 and 28, so lb3a is blanked again each time the following case (8,
            ' 12, 20, 29) runs.
            lbx.Text = "1"
            lb10a.Text = ""
        ElseIf lbTel3.Text = "7" Then
            lbx.Text = "3"
            lb1a.Text = ""
        ElseIf lbTel3.Text = "8" Then
            lbx.Text = "5"
            lb3a.Text = ""
        ElseIf lbTel3.Text = "9" Then
            lbx.Text = "7"
            lb5a.Text = ""
        ElseIf lbTel3.Text = "10" Then
            lbx.Text = "9"
            lb7a.Text = ""
        ElseIf lbTel3.Text = "11" Then
            lbx.Text = "3"
            lb9a.Text = ""
        ElseIf lbTel3.Text = "12" Then
            lbx.Text = "6"
            lb3a.Text = ""
        ElseIf lbTel3.Text = "13" Then
            lbx.Text = "9"
            lb6a.Text = ""
        ElseIf lbTel3.Text = "14" Then
            ' From here the order no longer follows a fixed step: 2 comes after 9, and lb2a is
            ' cleared again at 15, when lbx moves on to 4.
            lbx.Text = "2"
            lb9a.Text = ""
        ElseIf lbTel3.Text = "15" Then
            lbx.Text = "4"
            lb2a.Text = ""
        ElseIf lbTel3.Text = "16" Then
            lbx.Text = "8"
            lb4a.Text = ""
        ElseIf lbTel3.Text = "17" Then
            lbx.Text = "5"
            lb8a.Text = ""
        ElseIf lbTel3.Text = "18" Then
            lbx.Text = "10"
            lb5a.Text = ""
        ElseIf lbTel3.Text = "19" Then
            lbx.Text = "3"
            lb10a.Text = ""
        ElseIf lbTel3.Text = "20" Then
            lbx.Text = "7"
            lb3a.Text = ""
        ElseIf lbTel3.Text = "21" Then
            lbx.Text = "10"
            lb7a.Text = ""
        ElseIf lbTel3.Text = "22" Then
            lbx.Text = "5"
            lb10a.Text = ""
        ElseIf lbTel3.Text = "23" Then
            lbx.Text = "2"
            lb5a.Text = ""
        ElseIf lbTel3.Text = "24" Then
            lbx.Text = "7"
            lb2a.Text = ""
        ElseIf lbTel3.Text = "25" Then
            lbx.Text = "4"
            lb7a.Text = ""
        ElseIf lbTel3.Text = "26" Then
            lbx.Text = "1"
            lb4a.Text = ""
        ElseIf lbTel3.Text = "27" Then
            lbx.Text = "9"
            lb1a.Text = ""
        ElseIf lbTel3.Text = "28" Then
            lbx.Text = "3"
            lb9a.Text = ""
        ElseIf lbTel3.Text = "29" Then
            lbx.Text = "8"
            lb3a.Text = ""
        ElseIf lbTel3.Text = "30-" Then
            lbx.Text = "6"
            lb8a.Text = ""
        End If


        'vorig vraagblokje
        If lbTel7.Text = "2" Then
            ' The counter value N selects box tbN, from tb2 to tb30; it turns light yellow and
            ' takes the focus so typing lands there. No other box's colour is reset in this
            ' handler, and a value of 1 or any text outside 2 to 30 selects no box.
            tb2.BackColor = Color.LightYellow
            tb2.Focus()

        ElseIf lbTel7.Text = "3" Then
            tb3.BackColor = Color.LightYellow
            tb3.Focus()

        ElseIf lbTel7.Text = "4" Then
            tb4.BackColor = Color.LightYellow
            tb4.Focus()

        ElseIf lbTel7.Text = "5" Then
            tb5.BackColor = Color.LightYellow
            tb5.Focus()

        ElseIf lbTel7.Text = "6" Then
            tb6.BackColor = Color.LightYellow
            tb6.Focus()

        ElseIf lbTel7.Text = "7" Then
            tb7.BackColor = Color.LightYellow
            tb7.Focus()

        ElseIf lbTel7.Text = "8" Then
            tb8.BackColor = Color.LightYellow
            tb8.Focus()

        ElseIf lbTel7.Text = "9" Then
            tb9.BackColor = Color.LightYellow
            tb9.Focus()

        ElseIf lbTel7.Text = "10" Then
            tb10.BackColor = Color.LightYellow
            tb10.Focus()

        ElseIf lbTel7.Text = "11" Then
            tb11.BackColor = Color.LightYellow
            tb11.Focus()

        ElseIf lbTel7.Text = "12" Then
            tb12.BackColor = Color.LightYellow
            tb12.Focus()

        ElseIf lbTel7.Text = "13" Then
            tb13.BackColor = Color.LightYellow
            tb13.Focus()

        ElseIf lbTel7.Text = "14" Then
            tb14.BackColor = Color.LightYellow
            tb14.Focus()

        ElseIf lbTel7.Text = "15" Then
            tb15.BackColor = Color.LightYellow
            tb15.Focus()

        ElseIf lbTel7.Text = "16" Then
            tb16.BackColor = Color.LightYellow
            tb16.Focus()

        ElseIf lbTel7.Text = "17" Then
            tb17.BackColor = Color.LightYellow
            tb17.Focus()

        ElseIf lbTel7.Text = "18" Then
            tb18.BackColor = Color.LightYellow
            tb18.Focus()

        ElseIf lbTel7.Text = "19" Then
            tb19.BackColor = Color.LightYellow
            tb19.Focus()

        ElseIf lbTel7.Text = "20" Then
            tb20.BackColor = Color.LightYellow
            tb20.Focus()

        ElseIf lbTel7.Text = "21" Then
            tb21.BackColor = Color.LightYellow
            tb21.Focus()

        ElseIf lbTel7.Text = "22" Then
            tb22.BackColor = Color.LightYellow
            tb22.Focus()

        ElseIf lbTel7.Text = "23" Then
            tb23.BackColor = Color.LightYellow
            tb23.Focus()

        ElseIf lbTel7.Text = "24" Then
            tb24.BackColor = Color.LightYellow
            tb24.Focus()

        ElseIf lbTel7.Text = "25" Then
            tb25.BackColor = Color.LightYellow
            tb25.Focus()

        ElseIf lbTel7.Text = "26" Then
            tb26.BackColor = Color.LightYellow
            tb26.Focus()

        ElseIf lbTel7.Text = "27" Then
            tb27.BackColor = Color.LightYellow
            tb27.Focus()

        ElseIf lbTel7.Text = "28" Then
            tb28.BackColor = Color.LightYellow
            tb28.Focus()

        ElseIf lbTel7.Text = "29" Then
            tb29.BackColor = Color.LightYellow
            tb29.Focus()

        ElseIf lbTel7.Text = "30" Then
            tb30.BackColor = Color.LightYellow
            tb30.Focus()

        End If

        ' Several counter values share one box, e.g. 2, 12, 22 and 32 all lead to tb2a. The box is
        ' also made visible because it may be hidden before its turn. A value not listed here,
        ' such as 1 or 10, focuses nothing.
        If lbTel8.Text = "11" Or lbTel8.Text = "21" Or lbTel8.Text = "31" Then
            ' This block runs after the lbTel7 block, so if both counters match a case, the tbNa
            ' box ends with the focus while the tbN box keeps its yellow colour.
            tb1a.BackColor = Color.LightYellow
            tb1a.Visible = True
            tb1a.Focus()

        ElseIf lbTel8.Text = "2" Or lbTel8.Text = "12" Or lbTel8.Text = "22" Or lbTel8.Text = "32" Then
            tb2a.BackColor = Color.LightYellow
            tb2a.Visible = True
            tb2a.Focus()

        ElseIf lbTel8.Text = "3" Or lbTel8.Text = "13" Or lbTel8.Text = "23" Or lbTel8.Text = "33" Then
            tb3a.BackColor = Color.LightYellow
            tb3a.Visible = True
            tb3a.Focus()

        ElseIf lbTel8.Text = "4" Or lbTel8.Text = "14" Then
            tb4a.BackColor = Color.LightYellow
            tb4a.Visible = True
            tb4a.Focus()

        ElseIf lbTel8.Text = "15" Then
            ' Only 15 reaches tb5a; 5 itself goes to tb6a in the next case, so the box is not
            ' simply the counter's last digit.
            tb5a.BackColor = Color.LightYellow
            tb5a.Visible = True
            tb5a.Focus()

        ElseIf lbTel8.Text = "5" Or lbTel8.Text = "16" Or lbTel8.Text = "24" Or lbTel8.Text = "34" Then
            ' tb6a is reached from 5, 16, 24 and 34, e.g. a counter of 24 highlights tb6a, not
            ' tb4a.
            tb6a.BackColor = Color.LightYellow
            tb6a.Visible = True
            tb6a.Focus()

        ElseIf lbTel8.Text = "6" Or lbTel8.Text = "17" Or lbTel8.Text = "25" Or lbTel8.Text = "35" Then
            tb7a.BackColor = Color.LightYellow
            tb7a.Visible = True
            tb7a.Focus()

        ElseIf lbTel8.Text = "7" Or lbTel8.Text = "18" Or lbTel8.Text = "36" Then
            ' The cases for tb8a to tb10a list fewer values, so counters such as 1, 10, 26 to 30
            ' match nothing and leave every tbNa box unchanged.
            tb8a.BackColor = Color.LightYellow
            tb8a.Visible = True
            tb8a.Focus()

        ElseIf lbTel8.Text = "8" Or lbTel8.Text = "19" Then
            tb9a.BackColor = Color.LightYellow
            tb9a.Visible = True
            tb9a.Focus()

        ElseIf lbTel8.Text = "9" Or lbTel8.Text = "20" Then
            tb10a.BackColor = Color.LightYellow
            tb10a.Visible = True
            tb10a.Focus()

        End If

        'einde sessie/partiele stop
        'falen



        If lbTel1.Text = "100" And Totaal = "90" And op >= "94" Or lbTel2.Text = "100" And Totaal = "90" And op >= "94" Or lbTel3.Text = "30" And Totaal = "30" And op >= "34" Or lbTel4.Text = "30" And Totaal = "33" And op >= "37" Or lbTel5.Text = "30" And Totaal = "33" And op >= "37" Or lbTel6.Text = "40" And Totaal = "44" And op >= "48" Or lbTel7.Text = "100" And Totaal = "30" And op >= "34" Or lbTel8.Text = "100" And Totaal = "30" And op >= "34" Then
            ' voldoende holds "-" or "+". It must be set before resultaat_invoegen below, which
            ' stores its current text.
            voldoende.Text = "-"
            ' tempo and tijd are set to "0" here, and these zeros are what gets stored with the
            ' result.
            tempo.Text = "0"
            tijd.Text = "0"
            ' VB binds And tighter than Or, so the If above is an Or of And groups. Each group
            ' pairs a series' end counter with its Totaal and a threshold of Totaal plus 4. For
            ' example, lbTel4 "30" with Totaal "33" fails from op "37".
            evaluatiepanel.Visible = True
            ' The failing outcome sets logoff.wav and the passing branch below sets Clap.wav; only
            ' the URL is assigned here.
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\logoff.wav"

        'voldoende
        ElseIf lbTel1.Text = "100" Or lbTel2.Text = "100" Or lbTel3.Text = "30" Or lbTel4.Text = "30" Or lbTel5.Text = "30" Or lbTel6.Text = "40" Or lbTel7.Text = "100" Or lbTel8.Text = "100" Then
            ' Reached when a series counter is at its end value (100, 30 or 40) but its fail group
            ' above did not hold, e.g. lbTel3 "30" with op "32". The store and message blocks
            ' below use the same end values.
            voldoende.Text = "+"
            tempo.Text = "0"
            tijd.Text = "0"
            ' The panel opens and tempo and tijd are zeroed just as in the failing branch; only
            ' the sign and the sound differ.
            evaluatiepanel.Visible = True
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\Clap.wav"
        End If
        '----------------------------------------------------------------------------
        'resultaatscherm vullen
        If lbTel1.Text = "100" Then
            ' Passes Goed and Fout as they stand at this moment, so they must already count this
            ' round before the timer fires.
            resultaat_invoegen("1-TIENREEKS -- getallen ordenen van minder naar meer", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)
        ElseIf lbTel2.Text = "100" Then
            ' As this is an ElseIf chain, at most one result is stored per tick, taken from the
            ' first counter in order 1 to 8 that is at its end value.
            resultaat_invoegen("2-TIENREEKS -- getallen ordenen van meer naar minder", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)
        ElseIf lbTel3.Text = "30" Then
            ' These tests check only the counter, not Totaal or op, so a finished series is stored
            ' whether it passed or failed, with the sign set above.
            resultaat_invoegen("3-TIENREEKS -- getallen op het tienveld invullen", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)
        ElseIf lbTel4.Text = "30" Then
            resultaat_invoegen("4-TIENREEKS -- getallen ordenen van minder naar meer met <", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)
        ElseIf lbTel5.Text = "30" Then
            resultaat_invoegen("5-TIENREEKS -- getallen ordenen van meer naar minder met >", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)
        ElseIf lbTel6.Text = "40" Then
            resultaat_invoegen("6-TIENREEKS -- van meer naar minder en omgekeerd met < en >", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)
        ElseIf lbTel7.Text = "100" Then
            resultaat_invoegen("7-TIENREEKS -- getallen voor, na en tussen invullen", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)
        ElseIf lbTel8.Text = "100" Then
            ' The series name passed first is the only argument that differs between these eight
            ' calls.
            resultaat_invoegen("8-TIENREEKS -- stijgend en dalend getallen vinden op een getallenas", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text, tijd.Text, tempo.Text)
        End If

        '----------------------------------------------v-------
        If lbTel1.Text = "100" And Totaal = "90" And op = "90" Then
            ' The cases below turn op minus Totaal into a fault count. Equal means all right; plus
            ' 1 is one fault; plus 2 and plus 3 are two or three faults; plus 4 or more is the
            ' failing case that also set voldoende to "-". picBlij covers zero or one fault,
            ' picFier two or three, and picSip the rest.
            picBlij.Visible = True
            lbEv1.Text = "al-les  juist ! bra-vo,"
            lbEv3.Text = "kies nu in het me-nu  num-mer 2."

        ElseIf lbTel1.Text = "100" And Totaal = "90" And op = "91" Then
            ' After a pass, lbEv3 points to the next menu number; for series 1 with op "91", that
            ' is menu 2.
            picBlij.Visible = True
            lbEv1.Text = "maar één fout ! flink zo,"
            lbEv3.Text = "kies nu in het me-nu  num-mer 2."

        ElseIf lbTel1.Text = "100" And Totaal = "90" And op = "92" Then
            picFier.Visible = True
            lbEv1.Text = "twee fou-ten ! toch goed ge-werkt,"
            lbEv3.Text = "kies nu in het me-nu  num-mer 2."

        ElseIf lbTel1.Text = "100" And Totaal = "90" And op = "93" Then
            picFier.Visible = True
            lbEv1.Text = "drie   fou-ten ! toch goed ge-werkt,"
            lbEv3.Text = "kies nu in het me-nu  num-mer 2."

        ElseIf lbTel1.Text = "100" And Totaal = "90" And op >= "94" Then
            ' This case uses the same counter, Totaal and op test as the failing branch above, and
            ' lbEv3 sends the learner back to the same menu number.
            picSip.Visible = True
            lbEv1.Text = "te veel fou-ten ! zeer goed na-den-ken,"
            lbEv3.Text = "kies nu in het me-nu op-nieuw  num-mer 1."

        ElseIf lbTel2.Text = "100" And Totaal = "90" And op = "90" Then
            picBlij.Visible = True
            lbEv1.Text = "al-les  juist ! bra-vo,"
            lbEv3.Text = "kies nu in het me-nu  num-mer 3."

        ElseIf lbTel2.Text = "100" And Totaal = "90" And op = "91" Then
            picBlij.Visible = True
            lbEv1.Text = "maar één fout ! flink zo,"
            lbEv3.Text = "kies nu in het me-nu  num-mer 3."

        ElseIf lbTel2.Text = "100" And Totaal = "90" And op = "92" Then
            picFier.Visible = True
            lbEv1.Text = "twee fou-ten ! toch goed ge-werkt,"
            lbEv3.Text = "kies nu in het me-nu  num-mer 3."

        ElseIf lbTel2.Text = "100" And Totaal = "90" And op = "93" Then
            picFier.Visible = True
            lbEv1.Text = "drie   fou-ten ! toch goed ge-werkt,"
            lbEv3.Text = "kies nu in het me-nu  num-mer 3."

        ElseIf lbTel2.Text = "100" And Totaal = "90" And op >= "94" Then
            picSip.Visible = True
            lbEv1.Text = "te veel fou-ten ! zeer goed na-den-ken,"
            lbEv3.Text = "kies nu in het me-nu op-nieuw  num-mer 2."

        ElseIf lbTel3.Text = "30" And Totaal = "30" And op = "30" Then
            ' Series 3 has Totaal 30 and end counter 30, so op "30" means no faults here.
            picBlij.Visible = True
            lbEv1.Text = "al-les  juist ! bra-vo,"
            lbEv3.Text = "kies nu in het me-nu  num-mer 4."

        ElseIf lbTel3.Text = "30" And Totaal = "30" And op = "31" Then
            picBlij.Visible = True
            lbEv1.Text = "maar één fout ! flink zo,"
            lbEv3.Text = "kies nu in het me-nu  num-mer 4."

        ElseIf lbTel3.Text = "30" And Totaal = "30" And op = "32" Then
            picFier.Visible = True
            lbEv1.Text = "twee fou-ten ! toch goed ge-werkt,"
            lbEv3.Text = "kies nu in het me-nu  num-mer 4."

        ElseIf lbTel3.Text = "30" And Totaal = "30" And op = "33" Then
            picFier.Visible = True
            lbEv1.Text = "drie   fou-ten ! toch goed ge-werkt,"
            lbEv3.Text = "kies nu in het me-nu  num-mer 4."

        ElseIf lbTel3.Text = "30" And Totaal = "30" And op >= "34" Then
            picSip.Visible = True
            lbEv1.Text = "te veel fou-ten ! zeer goed na-den-ken,"
            lbEv3.Text = "kies nu in het me-nu op-nieuw  num-mer 3."

        ElseIf lbTel4.Text = "30" And Totaal = "33" And op = "33" Then
            ' Series 4 and 5 share Totaal 33, so their fault count starts at op "33"; e.g. op "35"
            ' gives two faults and picFier.
            picBlij.Visible = True
            lbEv1.Text = "al-les  juist ! bra-vo,"
            lbEv3.Text = "kies nu in het me-nu  num-mer 5."

        ElseIf lbTel4.Text = "30" And Totaal = "33" And op = "34" Then
            picBlij.Visible = True
            lbEv1.Text = "maar één fout ! flink zo,"
            lbEv3.Text = "kies nu in het me-nu  num-mer 5."

        ElseIf lbTel4.Text = "30" And Totaal = "33" And op = "35" Then
            picFier.Visible = True
            lbEv1.Text = "twee fou-ten ! toch goed ge-werkt,"
            lbEv3.Text = "kies nu in het me-nu  num-mer 5."


        ElseIf lbTel4.Text = "30" And Totaal = "33" And op = "36" Then
            picFier.Visible = True
            lbEv1.Text = "drie   fou-ten ! toch goed ge-werkt,"
            lbEv3.Text = "kies nu in het me-nu  num-mer 5."

        ElseIf lbTel4.Text = "30" And Totaal = "33" And op >= "37" Then
            picSip.Visible = True
            lbEv1.Text = "te veel fou-ten ! zeer goed na-den-ken,"
            lbEv3.Text = "kies nu in het me-nu op-nieuw  num-mer 4."

        ElseIf lbTel5.Text = "30" And Totaal = "33" And op = "33" Then
            picBlij.Visible = True
            lbEv1.Text = "al-les  juist ! bra-vo,"
            lbEv3.Text = "kies nu in het me-nu  num-mer 6."

        ElseIf lbTel5.Text = "30" And Totaal = "33" And op = "34" Then
            picBlij.Visible = True
            lbEv1.Text = "maar één fout ! flink zo,"
            lbEv3.Text = "kies nu in het me-nu  num-mer 6."

        ElseIf lbTel5.Text = "30" And Totaal = "33" And op = "35" Then
            picFier.Visible = True
            lbEv1.Text = "twee fou-ten ! toch goed ge-werkt,"
            lbEv3.Text = "kies nu in het me-nu  num-mer 6."

        ElseIf lbTel5.Text = "30" And Totaal = "33" And op = "36" Then
            picFier.Visible = True
            lbEv1.Text = "drie   fou-ten ! toch goed ge-werkt,"
            lbEv3.Text = "kies nu in het me-nu  num-mer 6."

        ElseIf lbTel5.Text = "30" And Totaal = "33" And op >= "37" Then
            picSip.Visible = True
            lbEv1.Text = "te veel fou-ten ! zeer goed na-den-ken,"
            lbEv3.Text = "kies nu in het me-nu op-nieuw  num-mer 5."

        ElseIf lbTel6.Text = "40" And Totaal = "44" And op = "44" Then
            ' Series 6 ends at counter 40 with Totaal 44, so its fail threshold is op "48".
            picBlij.Visible = True
            lbEv1.Text = "al-les  juist ! bra-vo,"
            lbEv3.Text = "kies nu in het me-nu  num-mer 7."


        ElseIf lbTel6.Text = "40" And Totaal = "44" And op = "45" Then
            picBlij.Visible = True
            lbEv1.Text = "maar één fout ! flink zo,"
            lbEv3.Text = "kies nu in het me-nu  num-mer 7."

        ElseIf lbTel6.Text = "40" And Totaal = "44" And op = "46" Then
            picFier.Visible = True
            lbEv1.Text = "twee fou-ten ! toch goed ge-werkt,"
            lbEv3.Text = "kies nu in het me-nu  num-mer 7."

        ElseIf lbTel6.Text = "40" And Totaal = "44" And op = "47" Then
            picFier.Visible = True
            lbEv1.Text = "drie   fou-ten ! toch goed ge-werkt,"
            lbEv3.Text = "kies nu in het me-nu  num-mer 7."

        ElseIf lbTel6.Text = "40" And Totaal = "44" And op >= "48" Then
            picSip.Visible = True
            lbEv1.Text = "te veel fou-ten ! zeer goed na-den-ken,"
            lbEv3.Text = "kies nu in het me-nu op-nieuw  num-mer 6."

        ElseIf lbTel7.Text = "100" And Totaal = "30" And op = "30" Then
            ' Series 7 and 8 end at counter 100 but use Totaal 30, unlike series 1 and 2, which
            ' use 90.
            picBlij.Visible = True
            lbEv1.Text = "al-les  juist ! bra-vo,"
            lbEv3.Text = "kies nu in het me-nu  num-mer 8."

        ElseIf lbTel7.Text = "100" And Totaal = "30" And op = "31" Then
            picBlij.Visible = True
            lbEv1.Text = "maar één fout ! flink zo,"
            lbEv3.Text = "kies nu in het me-nu  num-mer 8."

        ElseIf lbTel7.Text = "100" And Totaal = "30" And op = "32" Then
            picFier.Visible = True
            lbEv1.Text = "twee fou-ten ! toch goed ge-werkt,"
            lbEv3.Text = "kies nu in het me-nu  num-mer 8."

        ElseIf lbTel7.Text = "100" And Totaal = "30" And op = "33" Then
            picFier.Visible = True
            lbEv1.Text = "drie   fou-ten ! toch goed ge-werkt,"
            lbEv3.Text = "kies nu in het me-nu  num-mer 8."

        ElseIf lbTel7.Text = "100" And Totaal = "30" And op >= "34" Then
            picSip.Visible = True
            lbEv1.Text = "te veel fou-ten ! zeer goed na-den-ken,"
            lbEv3.Text = "kies nu in het me-nu op-nieuw  num-mer 7."

        ElseIf lbTel8.Text = "100" And Totaal = "30" And op = "30" Then
            ' Series 8 is the last one: a pass tells the learner they may stop instead of naming a
            ' next menu number.
            picBlij.Visible = True
            lbEv1.Text = "al-les  juist ! bra-vo,"
            lbEv3.Text = "je mag stop-pen."

        ElseIf lbTel8.Text = "100" And Totaal = "30" And op = "31" Then
            picBlij.Visible = True
            lbEv1.Text = "maar één fout ! flink zo,"
            lbEv3.Text = "je mag stop-pen."

        ElseIf lbTel8.Text = "100" And Totaal = "30" And op = "32" Then
            picFier.Visible = True
            lbEv1.Text = "twee fou-ten ! toch goed ge-werkt,"
            lbEv3.Text = "je mag stop-pen."

        ElseIf lbTel8.Text = "100" And Totaal = "30" And op = "33" Then
            picFier.Visible = True
            lbEv1.Text = "drie   fou-ten ! toch goed ge-werkt,"
            lbEv3.Text = "je mag stop-pen."

        ElseIf lbTel8.Text = "100" And Totaal = "30" And op >= "34" Then
            ' This block only sets Visible = True on pictures and hides none, so a picture shown
            ' in an earlier evaluation is not hidden here.
            picSip.Visible = True
            lbEv1.Text = "te veel fou-ten ! zeer goed na-den-ken,"
            ' A combination matching none of these cases, such as op below Totaal, sets no picture
            ' or message, even though the panel may already have been opened above.
            lbEv3.Text = "Kies nu in het me-nu op-nieuw  num-mer 8."

        End If
    End Sub

End Class
