' Runs the timed step of a dictation exercise form. The form's state lives in the Text of the
' counter labels lbTel1 to lbTel10 and in the fields Totaal, op, Goed and Fout. Other code writes
' those values and then starts Timer2000. Within one tick, the handler reads that state and works
' through fixed stages in order. It tidies up the visible goed and raad labels, marks the start of
' the second ten words, lays out the panels, and clears or opens input rows and boxes. It also
' loads the next recording into audio. When a counter reads "200", it shows the evaluation, stores
' the result through resultaat_invoegen, and fills the evaluation texts.
Partial Public Class dictee_telefoneren
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each stage reads label text that earlier stages may have changed in the same tick, so moving
    ''' blocks changes the outcome. For example, the "11" to "11+" rewrite must come before the
    ''' layout, reset, row and recording blocks that test for "11+". A counter text that no block
    ''' lists, such as "21", passes through every stage without effect. The same holds for "0",
    ''' except in the goed1a and goed2a tests.
    ''' </summary>
    Private Sub Timer2000_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2000.Tick
        ' Stopping the timer first makes each start run this step once. The next step waits
        ' until the timer is enabled again.
        Timer2000.Enabled = False

        ' Each branch hides one visible goed label together with its raad partner, then shows the
        ' control for the next step. goed1 and goed2 both lead to btOef.
        If goed1.Visible = True Then
            ' Per tick, only the first visible label of goed1, goed2, goed1a and goed2a is
            ' handled, in that order.
            goed1.Visible = False
            ' raad1 is hidden on the same tick as goed1, so both disappear together before btOef
            ' appears.
            raad1.Visible = False
            ' btOef is the next control for both goed1 and goed2. Only the raad label that is
            ' hidden differs between the two branches.
            btOef.Visible = True
        ElseIf goed2.Visible = True Then
            goed2.Visible = False
            raad2.Visible = False
            btOef.Visible = True
        ElseIf goed1a.Visible = True And lbTel7.Text <> "0" Or goed1a.Visible = True And lbTel8.Text <> "0" Or goed1a.Visible = True And lbTel9.Text <> "0" Or goed1a.Visible = True And lbTel10.Text <> "0" Then
            ' goed1a and raad1 are hidden before Panel2a is shown, so the panel never appears
            ' alongside them in this branch.
            goed1a.Visible = False
            raad1.Visible = False
            ' Auditive exercises continue in Panel2a instead of with btWoord.
            Panel2a.Visible = True
        ElseIf goed2a.Visible = True And lbTel7.Text <> "0" Or goed2a.Visible = True And lbTel8.Text <> "0" Or goed2a.Visible = True And lbTel9.Text <> "0" Or goed2a.Visible = True And lbTel10.Text <> "0" Then
            ' Mirrors the goed1a branch above, with goed2a and raad2 in place of goed1a and raad1.
            goed2a.Visible = False
            raad2.Visible = False
            ' Panel2a is also set visible by later blocks in this tick, so its final state can
            ' come from more than one place.
            Panel2a.Visible = True
        ElseIf goed1a.Visible = True Then
            ' This is reached only when lbTel7 to lbTel10 all read "0". Outside the auditive
            ' exercises, the pupil therefore gets btWoord instead of Panel2a.
            goed1a.Visible = False
            ' The fallback branches for goed1a and goed2a differ only in which raad label they
            ' hide.
            raad1.Visible = False
            ' btWoord appears here only when all four auditive counters read "0".
            btWoord.Visible = True
            ' Only the two btWoord branches clear raad0. The Panel2a branches above leave its text
            ' as it is.
            raad0.Text = "" 'verwijderen raad0
        ElseIf goed2a.Visible = True Then
            ' Same steps as the goed1a fallback, for goed2a and raad2.
            goed2a.Visible = False
            raad2.Visible = False
            btWoord.Visible = True
            ' The raad0 text is cleared so that the next step begins without the previous text.
            raad0.Text = "" 'verwijderen raad0
        End If

        ' Rewriting "11" as "11+" gives the later checks one marker for the start of the
        ' second ten words, and it can only happen once per counter. Because of ElseIf, only
        ' the first counter reading "11" in the order lbTel3 to lbTel10 is rewritten per tick.
        If lbTel3.Text = "11" Then
            ' For visual exercises, the rewrite is the only effect of this block. No recording is
            ' loaded for lbTel3 to lbTel6.
            lbTel3.Text = "11+"
        ElseIf lbTel4.Text = "11" Then
            ' lbTel4 is tested only when lbTel3 does not read "11".
            lbTel4.Text = "11+"
        ElseIf lbTel5.Text = "11" Then
            lbTel5.Text = "11+"
        ElseIf lbTel6.Text = "11" Then
            lbTel6.Text = "11+"
        ElseIf lbTel7.Text = "11" Then
            lbTel7.Text = "11+"
            ' Auditive exercises start their second ten words with the recording of word 1.
            audio.URL = "C:\Cyrono-cd\Geluiden\telefoneren.mp3"
        ElseIf lbTel8.Text = "11" Then
            lbTel8.Text = "11+"
            ' Each auditive counter loads here the same file that its own list below uses for
            ' "11+". On the tick of the rewrite, the URL is therefore set twice to the same path.
            audio.URL = "C:\Cyrono-cd\Geluiden\verschillende.mp3"
        ElseIf lbTel9.Text = "11" Then
            lbTel9.Text = "11+"
            ' Same pattern for lbTel9. Its file matches the lbTel9 "11+" entry further down.
            audio.URL = "C:\Cyrono-cd\Geluiden\geneesmiddelen.mp3"
        ElseIf lbTel10.Text = "11" Then
            lbTel10.Text = "11+"
            ' Same pattern for lbTel10. Its file matches the lbTel10 "11+" entry further down.
            audio.URL = "C:\Cyrono-cd\Geluiden\verbetering.mp3"
        End If

        'TEKSTMATEN aanpassen-uitleg
        If lbTel3.Text = "11+" Or lbTel4.Text = "11+" Or lbTel5.Text = "11+" Or lbTel6.Text = "11+" Then
            ' From the second ten words on, visual exercises 3 to 6 keep btWoord. Auditive
            ' ones hide it in the next block and use Panel2a with tb1 instead.
            tbx.Visible = False
            ' btUitleg is hidden and btUitleg0 shown in its place, and btVerbeter is hidden. The
            ' auditive block below applies the same three settings.
            btUitleg.Visible = False
            btUitleg0.Visible = True
            btVerbeter.Visible = False
            btWoord.Visible = True
            ' Panel2 and Panel4 are shown for every second-half state of the visual exercises.
            Panel2.Visible = True
            Panel4.Visible = True
            alfa.Visible = True
            ' nr1 shown here is hidden again by the grid reset below, and no later step in this
            ' tick shows it for lbTel3 to lbTel6.
            nr1.Visible = True
        End If
        ' The settings match the visual block, except that btWoord is hidden and Panel2a and tb1
        ' are shown.
        If lbTel7.Text = "11+" Or lbTel8.Text = "11+" Or lbTel9.Text = "11+" Or lbTel10.Text = "11+" Then
            ' This block runs after the one for lbTel3 to lbTel6. If counters of both groups
            ' read "11+", its settings win and btWoord ends up hidden.
            tbx.Visible = False
            btUitleg.Visible = False
            btUitleg0.Visible = True
            btVerbeter.Visible = False
            ' btWoord is hidden because second-half answers go into the tb boxes, not through
            ' btWoord.
            btWoord.Visible = False
            Panel2.Visible = True
            ' Panel2a is shown again after the grid reset below. Both places must agree on keeping
            ' it visible.
            Panel2a.Visible = True
            Panel4.Visible = True
            alfa.Visible = True
            nr1.Visible = True
            ' tb1 is also shown by the row stage for "11+", so the first second-half box is open
            ' no matter which of the two runs last.
            tb1.Visible = True
        End If
        'RENEWDEMO--------------------------------------------
        If lbTel3.Text = "6" Or lbTel4.Text = "6" Or lbTel5.Text = "6" Or lbTel6.Text = "6" Or lbTel7.Text = "6" Or lbTel8.Text = "6" Or lbTel9.Text = "6" Or lbTel10.Text = "6" Or lbTel3.Text = "11+" Or lbTel4.Text = "11+" Or lbTel5.Text = "11+" Or lbTel6.Text = "11+" Or lbTel7.Text = "11+" Or lbTel8.Text = "11+" Or lbTel9.Text = "11+" Or lbTel10.Text = "11+" Then
            ' At "6" and at "11+", all thirty woord boxes are hidden, emptied and set back to
            ' LemonChiffon. Values 1 to 5 and 6 to 10 share rows 1 to 5, and from "11+" on the
            ' tb boxes take over, so the grid is wiped before each reuse.
            raad4.Visible = False
            ' raad4 and nr1 to nr5 are hidden together with the grid. The row stage below shows
            ' one nr label again for the auditive counters only.
            nr1.Visible = False
            nr2.Visible = False
            nr3.Visible = False
            nr4.Visible = False
            nr5.Visible = False
            ' woord11 to woord56 form five rows of six boxes. The first digit is the row, which
            ' matches the nr label used with it, and the second digit is the position in the row.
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
            ' The text is emptied so that a reused row does not show answers from the first five
            ' words.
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
            ' Every box goes back to LemonChiffon, whatever color it had before. A reused row
            ' therefore starts out looking like a fresh one.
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
            ' After this block, the whole grid is hidden, empty and LemonChiffon. For "6" the row
            ' stage below shows row 1 again.
            woord56.BackColor = Color.LemonChiffon
        End If
        ' This runs after the grid reset, so auditive exercises keep Panel2a shown at the
        ' start of each pass.
        If lbTel7.Text = "6" Or lbTel8.Text = "6" Or lbTel9.Text = "6" Or lbTel10.Text = "6" Or lbTel7.Text = "11+" Or lbTel8.Text = "11+" Or lbTel9.Text = "11+" Or lbTel10.Text = "11+" Then
            ' Visual counters at "6" or "11+" get no Panel2a from this block.
            Panel2a.Visible = True
        End If

        ' At "111" the five tb boxes are hidden and emptied, so "111" to "191" reuse the boxes
        ' that were filled during "11+" to "91".
        If lbTel3.Text = "111" Or lbTel4.Text = "111" Or lbTel5.Text = "111" Or lbTel6.Text = "111" Or lbTel7.Text = "111" Or lbTel8.Text = "111" Or lbTel9.Text = "111" Or lbTel10.Text = "111" Then
            ' This mirrors the grid reset, but for the tb boxes. raad4 and nr1 to nr5 are hidden
            ' along with them.
            raad4.Visible = False
            nr1.Visible = False
            nr2.Visible = False
            nr3.Visible = False
            nr4.Visible = False
            nr5.Visible = False
            ' The five tb boxes are hidden together, so from "111" on only the box opened by the
            ' row stage becomes visible.
            tb1.Visible = False
            tb2.Visible = False
            tb3.Visible = False
            tb4.Visible = False
            tb5.Visible = False
            ' The text is emptied so that the second five tb boxes start blank.
            tb1.Text = ""
            tb2.Text = ""
            tb3.Text = ""
            tb4.Text = ""
            tb5.Text = ""
        End If
        ' Only the auditive counters lbTel7 to lbTel10 pick a row here. Values 1 to 10 use
        ' rows 1 to 5 twice, with row = ((value - 1) Mod 5) + 1, so "7" opens row 2. From
        ' "11+" on, each step uses one tb box. The box value rises by 20 per box and the
        ' second pass adds 100, so "31" and "131" both open tb2 and "151" opens tb3.
        If lbTel7.Text = "1" Or lbTel8.Text = "1" Or lbTel9.Text = "1" Or lbTel10.Text = "1" Or lbTel7.Text = "6" Or lbTel8.Text = "6" Or lbTel9.Text = "6" Or lbTel10.Text = "6" Then
            ' The single woord control is hidden while a row of six woord boxes is in use.
            woord.Visible = False
            ' nr1 goes with row 1, just as nr2 to nr5 go with rows 2 to 5 below. For "6" the grid
            ' was just cleared, so row 1 reappears blank.
            nr1.Visible = True
            woord11.Visible = True
            ' Focus is called only after Visible is set to True, since a hidden control cannot
            ' take focus and the call would have no effect. The same order holds for the other
            ' rows.
            woord11.Focus()
            ' The remaining five boxes of the row are shown after the first one, so the whole row
            ' is visible by the end of the branch.
            woord12.Visible = True
            woord13.Visible = True
            woord14.Visible = True
            woord15.Visible = True
            woord16.Visible = True
        ElseIf lbTel7.Text = "2" Or lbTel8.Text = "2" Or lbTel9.Text = "2" Or lbTel10.Text = "2" Or lbTel7.Text = "7" Or lbTel8.Text = "7" Or lbTel9.Text = "7" Or lbTel10.Text = "7" Then
            ' Opening a row never hides the earlier rows. Rows already filled among the current
            ' five stay visible until the next reset at "6" or "11+".
            woord.Visible = False
            nr2.Visible = True
            woord21.Visible = True
            ' Focus goes to the first box of the new row. For "7" this is woord21, because ((7 -
            ' 1) Mod 5) + 1 = 2.
            woord21.Focus()
            woord22.Visible = True
            woord23.Visible = True
            woord24.Visible = True
            woord25.Visible = True
            woord26.Visible = True
        ElseIf lbTel7.Text = "3" Or lbTel8.Text = "3" Or lbTel9.Text = "3" Or lbTel10.Text = "3" Or lbTel7.Text = "8" Or lbTel8.Text = "8" Or lbTel9.Text = "8" Or lbTel10.Text = "8" Then
            woord.Visible = False
            nr3.Visible = True
            woord31.Visible = True
            ' For "8", ((8 - 1) Mod 5) + 1 = 3, so woord31 takes focus.
            woord31.Focus()
            woord32.Visible = True
            woord33.Visible = True
            woord34.Visible = True
            woord35.Visible = True
            woord36.Visible = True
        ElseIf lbTel7.Text = "4" Or lbTel8.Text = "4" Or lbTel9.Text = "4" Or lbTel10.Text = "4" Or lbTel7.Text = "9" Or lbTel8.Text = "9" Or lbTel9.Text = "9" Or lbTel10.Text = "9" Then
            woord.Visible = False
            nr4.Visible = True
            woord41.Visible = True
            ' For "9", ((9 - 1) Mod 5) + 1 = 4, so woord41 takes focus.
            woord41.Focus()
            woord42.Visible = True
            woord43.Visible = True
            woord44.Visible = True
            woord45.Visible = True
            woord46.Visible = True
        ElseIf lbTel7.Text = "5" Or lbTel8.Text = "5" Or lbTel9.Text = "5" Or lbTel10.Text = "5" Or lbTel7.Text = "10" Or lbTel8.Text = "10" Or lbTel9.Text = "10" Or lbTel10.Text = "10" Then
            woord.Visible = False
            nr5.Visible = True
            woord51.Visible = True
            ' For "10", ((10 - 1) Mod 5) + 1 = 5, which makes this the last row of the second five
            ' words.
            woord51.Focus()
            woord52.Visible = True
            woord53.Visible = True
            woord54.Visible = True
            woord55.Visible = True
            woord56.Visible = True

        ElseIf lbTel7.Text = "11+" Or lbTel8.Text = "11+" Or lbTel9.Text = "11+" Or lbTel10.Text = "11+" Or lbTel7.Text = "111" Or lbTel8.Text = "111" Or lbTel9.Text = "111" Or lbTel10.Text = "111" Then
            ' The second-half branches leave the woord grid alone, and each answer goes into
            ' one tb box per word.
            nr1.Visible = True
            ' For "111" the tb reset above has just emptied the boxes, so tb1 opens blank for the
            ' second round of five boxes.
            tb1.Visible = True
        ElseIf lbTel7.Text = "31" Or lbTel8.Text = "31" Or lbTel9.Text = "31" Or lbTel10.Text = "31" Or lbTel7.Text = "131" Or lbTel8.Text = "131" Or lbTel9.Text = "131" Or lbTel10.Text = "131" Then
            nr2.Visible = True
            ' As with the woord rows, a tb box is only ever shown here. Earlier boxes stay visible
            ' until the "111" reset.
            tb2.Visible = True
        ElseIf lbTel7.Text = "51" Or lbTel8.Text = "51" Or lbTel9.Text = "51" Or lbTel10.Text = "51" Or lbTel7.Text = "151" Or lbTel8.Text = "151" Or lbTel9.Text = "151" Or lbTel10.Text = "151" Then
            nr3.Visible = True
            tb3.Visible = True
        ElseIf lbTel7.Text = "71" Or lbTel8.Text = "71" Or lbTel9.Text = "71" Or lbTel10.Text = "71" Or lbTel7.Text = "171" Or lbTel8.Text = "171" Or lbTel9.Text = "171" Or lbTel10.Text = "171" Then
            nr4.Visible = True
            tb4.Visible = True
        ElseIf lbTel7.Text = "91" Or lbTel8.Text = "91" Or lbTel9.Text = "91" Or lbTel10.Text = "91" Or lbTel7.Text = "191" Or lbTel8.Text = "191" Or lbTel9.Text = "191" Or lbTel10.Text = "191" Then
            nr5.Visible = True
            ' "191" is the last value the row stage handles. Values after it open no box.
            tb5.Visible = True
        End If

        ' Within each auditive exercise, "11+" and "31" to "191" replay the recordings of
        ' words 1 to 10, so the last ten words are the first ten again. For example, "71"
        ' plays the same file as "4". Value "1" sets no file in this method. Assigning URL
        ' loads the file, and with the player's default autoStart it also starts playing.
        If lbTel7.Text = "2" Then
            ' Values "2" to "10" each map to their own file for lbTel7.
            audio.URL = "C:\Cyrono-cd\Geluiden\gemakkelijke.mp3"
        ElseIf lbTel7.Text = "3" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\eergisteren.mp3"
        ElseIf lbTel7.Text = "4" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\gebeurtenissen.mp3"
        ElseIf lbTel7.Text = "5" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\onderzoeken.mp3"
        ElseIf lbTel7.Text = "6" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\belachelijk.mp3"
        ElseIf lbTel7.Text = "7" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\onvoldoende.mp3"
        ElseIf lbTel7.Text = "8" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\belangstelling.mp3"
        ElseIf lbTel7.Text = "9" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\behandeling.mp3"
        ElseIf lbTel7.Text = "10" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\vermenigvuldiging.mp3"
        ElseIf lbTel7.Text = "11+" Then
            ' This is the same file the rewrite block loaded when lbTel7 changed from "11" to
            ' "11+".
            audio.URL = "C:\Cyrono-cd\Geluiden\telefoneren.mp3"

        ElseIf lbTel7.Text = "31" Then
            ' From "31" on, the value steps by 20, and word = (value - 11) / 20 + 1. For example,
            ' "131" gives 120 / 20 + 1 = 7, the file also used for "7".
            audio.URL = "C:\Cyrono-cd\Geluiden\gemakkelijke.mp3"
        ElseIf lbTel7.Text = "51" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\eergisteren.mp3"
        ElseIf lbTel7.Text = "71" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\gebeurtenissen.mp3"
        ElseIf lbTel7.Text = "91" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\onderzoeken.mp3"
        ElseIf lbTel7.Text = "111" Then
            ' "111" gives (111 - 11) / 20 + 1 = 6, so the file for "6" plays again.
            audio.URL = "C:\Cyrono-cd\Geluiden\belachelijk.mp3"
        ElseIf lbTel7.Text = "131" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\onvoldoende.mp3"
        ElseIf lbTel7.Text = "151" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\belangstelling.mp3"
        ElseIf lbTel7.Text = "171" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\behandeling.mp3"
        ElseIf lbTel7.Text = "191" Then
            ' "191" gives 180 / 20 + 1 = 10, the last recording of the list.
            audio.URL = "C:\Cyrono-cd\Geluiden\vermenigvuldiging.mp3"
        End If
        ' The four recording blocks are separate If statements, not one chain. If more than
        ' one of lbTel7 to lbTel10 held a listed value, the file from the last matching block
        ' is the one that stays.
        If lbTel8.Text = "2" Then
            ' lbTel8 has its own ten files, with the same value-to-word rule as lbTel7.
            audio.URL = "C:\Cyrono-cd\Geluiden\verschrikkelijke.mp3"
        ElseIf lbTel8.Text = "3" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\vervelende.mp3"
        ElseIf lbTel8.Text = "4" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\waarschijnlijk.mp3"
        ElseIf lbTel8.Text = "5" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\aansluiting.mp3"
        ElseIf lbTel8.Text = "6" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\aandachtige.mp3"
        ElseIf lbTel8.Text = "7" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\inlichtingen.mp3"
        ElseIf lbTel8.Text = "8" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\vrachtwagenchauffeur.mp3"
        ElseIf lbTel8.Text = "9" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\aardappelen.mp3"
        ElseIf lbTel8.Text = "10" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\politieagent.mp3"
        ElseIf lbTel8.Text = "11+" Then
            ' Matches the file loaded when lbTel8 was rewritten from "11" to "11+".
            audio.URL = "C:\Cyrono-cd\Geluiden\verschillende.mp3"

        ElseIf lbTel8.Text = "31" Then
            ' "31" maps back to word 2, just as in the lbTel7 list.
            audio.URL = "C:\Cyrono-cd\Geluiden\verschrikkelijke.mp3"
        ElseIf lbTel8.Text = "51" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\vervelende.mp3"
        ElseIf lbTel8.Text = "71" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\waarschijnlijk.mp3"
        ElseIf lbTel8.Text = "91" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\aansluiting.mp3"
        ElseIf lbTel8.Text = "111" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\aandachtige.mp3"
        ElseIf lbTel8.Text = "131" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\inlichtingen.mp3"
        ElseIf lbTel8.Text = "151" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\vrachtwagenchauffeur.mp3"
        ElseIf lbTel8.Text = "171" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\aardappelen.mp3"
        ElseIf lbTel8.Text = "191" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\politieagent.mp3"
        End If
        If lbTel9.Text = "2" Then
            ' lbTel9 follows the same value-to-word rule with its own ten files.
            audio.URL = "C:\Cyrono-cd\Geluiden\onschadelijke.mp3"
        ElseIf lbTel9.Text = "3" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\bliksemafleider.mp3"
        ElseIf lbTel9.Text = "4" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\belangrijkste.mp3"
        ElseIf lbTel9.Text = "5" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\bemanningen.mp3"
        ElseIf lbTel9.Text = "6" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\beslissingen.mp3"
        ElseIf lbTel9.Text = "7" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\gevangenisstraf.mp3"
        ElseIf lbTel9.Text = "8" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\verzamelingen.mp3"
        ElseIf lbTel9.Text = "9" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\geheimzinnige.mp3"
        ElseIf lbTel9.Text = "10" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\achtervolgen.mp3"
        ElseIf lbTel9.Text = "11+" Then
            ' Matches the file loaded when lbTel9 was rewritten from "11" to "11+".
            audio.URL = "C:\Cyrono-cd\Geluiden\geneesmiddelen.mp3"

        ElseIf lbTel9.Text = "31" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\onschadelijke.mp3"
        ElseIf lbTel9.Text = "51" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\bliksemafleider.mp3"
        ElseIf lbTel9.Text = "71" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\belangrijkste.mp3"
        ElseIf lbTel9.Text = "91" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\bemanningen.mp3"
        ElseIf lbTel9.Text = "111" Then
            ' "111" maps to word 6, the same file as "6" above.
            audio.URL = "C:\Cyrono-cd\Geluiden\beslissingen.mp3"
        ElseIf lbTel9.Text = "131" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\gevangenisstraf.mp3"
        ElseIf lbTel9.Text = "151" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\verzamelingen.mp3"
        ElseIf lbTel9.Text = "171" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\geheimzinnige.mp3"
        ElseIf lbTel9.Text = "191" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\achtervolgen.mp3"
        End If
        If lbTel10.Text = "2" Then
            ' lbTel10 follows the same value-to-word rule with its own ten files. This block runs
            ' last, so its file wins if another auditive counter also matched.
            audio.URL = "C:\Cyrono-cd\Geluiden\vluchtelingen.mp3"
        ElseIf lbTel10.Text = "3" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\voorzichtige.mp3"
        ElseIf lbTel10.Text = "4" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\plattegronden.mp3"
        ElseIf lbTel10.Text = "5" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\zaterdagavond.mp3"
        ElseIf lbTel10.Text = "6" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\zondagnamiddag.mp3"
        ElseIf lbTel10.Text = "7" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\herinneringen.mp3"
        ElseIf lbTel10.Text = "8" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\teleurstellingen.mp3"
        ElseIf lbTel10.Text = "9" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\langzamerhand.mp3"
        ElseIf lbTel10.Text = "10" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\mededelingenbord.mp3"
        ElseIf lbTel10.Text = "11+" Then
            ' Matches the file loaded when lbTel10 was rewritten from "11" to "11+".
            audio.URL = "C:\Cyrono-cd\Geluiden\verbetering.mp3"

        ElseIf lbTel10.Text = "31" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\vluchtelingen.mp3"
        ElseIf lbTel10.Text = "51" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\voorzichtige.mp3"
        ElseIf lbTel10.Text = "71" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\plattegronden.mp3"
        ElseIf lbTel10.Text = "91" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\zaterdagavond.mp3"
        ElseIf lbTel10.Text = "111" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\zondagnamiddag.mp3"
        ElseIf lbTel10.Text = "131" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\herinneringen.mp3"
        ElseIf lbTel10.Text = "151" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\teleurstellingen.mp3"
        ElseIf lbTel10.Text = "171" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\langzamerhand.mp3"
        ElseIf lbTel10.Text = "191" Then
            ' Word 10 again, the last recording for lbTel10.
            audio.URL = "C:\Cyrono-cd\Geluiden\mededelingenbord.mp3"
        End If

        ' Any counter at "200" ends the run. The evaluation panel then replaces the answer
        ' panels, whatever Totaal and op hold.
        If lbTel1.Text = "200" Or lbTel2.Text = "200" Or lbTel3.Text = "200" Or lbTel4.Text = "200" Or lbTel5.Text = "200" Or lbTel6.Text = "200" Or lbTel7.Text = "200" Or lbTel8.Text = "200" Or lbTel9.Text = "200" Or lbTel10.Text = "200" Then
            ' "200" is the only value for which this method shows the evaluation panel. The
            ' exercise 10 branches at the end set it again.
            evaluatiepanel.Visible = True
            ' goed1a, goed2a, raad1 and raad2 are hidden even if the first stage of this tick left
            ' one of them visible.
            goed1a.Visible = False
            goed2a.Visible = False
            raad1.Visible = False
            raad2.Visible = False
            ' Panel1 and Panel2 are hidden. Panel2a and Panel4 are not changed in this block.
            Panel1.Visible = False
            Panel2.Visible = False
        End If

        ' VB's And binds tighter than Or, so each "counter = "200" And Totaal = 20 And op >=
        ' n" group is one term. Exercises 1 and 2 fail from op 23, exercises 3 to 10 from op
        ' 25. The evaluation texts put op at 20 plus the number of mistakes, so op 23 means
        ' three mistakes. That is a fail on exercise 2 but a pass on exercise 5. These limits
        ' must stay in step with the evaluation table below.
        If lbTel1.Text = "200" And Totaal = 20 And op >= 23 Or lbTel2.Text = "200" And Totaal = 20 And op >= 23 Or lbTel3.Text = "200" And Totaal = 20 And op >= 25 Or lbTel4.Text = "200" And Totaal = 20 And op >= 25 Or lbTel5.Text = "200" And Totaal = 20 And op >= 25 _
            Or lbTel6.Text = "200" And Totaal = 20 And op >= 25 Or lbTel7.Text = "200" And Totaal = 20 And op >= 25 Or lbTel8.Text = "200" And Totaal = 20 And op >= 25 Or lbTel9.Text = "200" And Totaal = 20 And op >= 25 Or lbTel10.Text = "200" And Totaal = 20 And op >= 25 Then
            ' On a fail, voldoende gets "-" and audio1 plays its own sound. Because audio1 is a
            ' separate player, the URL on audio is left as it is.
            voldoende.Text = "-"  'waarde van "voldoende.text" overnemen in resultaat-progress
            '24/10/2010 verandered, + als voldoende werd niet gegeven
            audio1.URL = "C:\Cyrono-cd\Geluiden\Media\logoff.wav"
        ElseIf lbTel1.Text = "200" Or lbTel2.Text = "200" Or lbTel3.Text = "200" Or lbTel4.Text = "200" Or lbTel5.Text = "200" Or lbTel6.Text = "200" Or lbTel7.Text = "200" Or lbTel8.Text = "200" Or lbTel9.Text = "200" Or lbTel10.Text = "200" Then
            ' Every counter at "200" that the failing test lets through gets "+" and the
            ' applause sound.
            voldoende.Text = "+"  'waarde van "voldoende.text" overnemen in resultaat-progress
            ' This branch does not test Totaal. With Totaal 19 and op 30, voldoende still gets
            ' "+", but no result row is written below, since that needs Totaal 20.
            audio1.URL = "C:\Cyrono-cd\Geluiden\Media\Clap.wav"
        End If


        ' voldoende.Text must be set before this point because it is stored with the result. A
        ' row is written only when Totaal is 20. The ElseIf chain writes at most one row per
        ' tick, for the first counter at "200" in the order lbTel1 to lbTel10. Labels 1 and 2
        ' are syllable clicking, 3 to 6 visual dictation and 7 to 10 auditive dictation.
        If lbTel1.Text = "200" And Totaal = 20 Then
            ' The title names the exercise. tbFam.Text and tbNaam.Text are passed with Goed, Fout
            ' and voldoende.Text. Every tick that runs with a counter at "200" and Totaal at 20
            ' writes another row.
            resultaat_invoegen("1-DICTEE-4 TELEFONEREN--lettergrepen aanklikken", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text)
        ElseIf lbTel2.Text = "200" And Totaal = 20 Then
            resultaat_invoegen("2-DICTEE-4 GENEESMIDDELEN--lettergrepen aanklikken", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text)
        ElseIf lbTel3.Text = "200" And Totaal = 20 Then
            ' Exercises 3 to 6 use the visual dictation title form. The number prefix matches the
            ' counter label.
            resultaat_invoegen("3-DICTEE-4 TELEFONEREN--visueel dictee", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text)
        ElseIf lbTel4.Text = "200" And Totaal = 20 Then
            resultaat_invoegen("4-DICTEE-4 VERSCHILLENDE--visueel dictee", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text)
        ElseIf lbTel5.Text = "200" And Totaal = 20 Then
            resultaat_invoegen("5-DICTEE-4 GENEESMIDDELEN--visueel dictee", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text)
        ElseIf lbTel6.Text = "200" And Totaal = 20 Then
            resultaat_invoegen("6-DICTEE-4 VERBETERING--visueel dictee", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text)
        ElseIf lbTel7.Text = "200" And Totaal = 20 Then
            ' Exercises 7 to 10 use the auditive dictation title form. The number prefix matches
            ' the counter label.
            resultaat_invoegen("7-DICTEE-4 TELEFONEREN--auditief dictee", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text)
        ElseIf lbTel8.Text = "200" And Totaal = 20 Then
            resultaat_invoegen("8-DICTEE-4 VERSCHILLENDE--auditief dictee", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text)
        ElseIf lbTel9.Text = "200" And Totaal = 20 Then
            resultaat_invoegen("9-DICTEE-4 GENEESMIDDELEN--auditief dictee", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text)
        ElseIf lbTel10.Text = "200" And Totaal = 20 Then
            ' If no counter reads "200" or Totaal is not 20, nothing is written.
            resultaat_invoegen("10-DICTEE-4 VERBETERING--auditief dictee", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text)
        End If


        '***EINDE****EVALUATIE*******
        If lbTel1.Text = "200" And Totaal = 20 And op = 20 Then
            ' For each exercise, op 20 or 21 shows picBlij and op 22 shows picFier. For
            ' exercises 3 to 10, op 23 and 24 also show picFier. From the fail limit on,
            ' picSip is shown. A pass after exercise n advises menu number n + 1, while a fail
            ' advises n again. If op is below 20 or Totaal is not 20, no branch runs and the
            ' texts keep their earlier values.
            picBlij.Visible = True
            ' This method only ever sets the pictures visible. A picture shown on an earlier tick
            ' therefore stays shown alongside a new one.
            lbEv1.Text = "Alles   juist !" & " " & "Bravo,"
            lbEv3.Text = "Kies nu in het menu " & " " & "nummer 2."
        ElseIf lbTel1.Text = "200" And Totaal = 20 And op = 21 Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout !" & " " & "Flink zo,"
            lbEv3.Text = "Kies nu in het menu " & " " & "nummer 2."
        ElseIf lbTel1.Text = "200" And Totaal = 20 And op = 22 Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten !" & " " & "Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu " & " " & "nummer 2."
        ElseIf lbTel1.Text = "200" And Totaal = 20 And op >= 23 Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten !" & " " & "Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw" & " " & " nummer 1."

        ElseIf lbTel2.Text = "200" And Totaal = 20 And op = 20 Then
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist !" & " " & "Bravo,"
            lbEv3.Text = "Kies nu in het menu " & " " & "nummer 3."
        ElseIf lbTel2.Text = "200" And Totaal = 20 And op = 21 Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout !" & " " & "Flink zo,"
            lbEv3.Text = "Kies nu in het menu " & " " & "nummer 3."
        ElseIf lbTel2.Text = "200" And Totaal = 20 And op = 22 Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten !" & " " & "Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu " & " " & "nummer 3."
        ElseIf lbTel2.Text = "200" And Totaal = 20 And op >= 23 Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten !" & " " & "Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw" & " " & " nummer 2."

        ElseIf lbTel3.Text = "200" And Totaal = 20 And op = 20 Then
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist !" & " " & "Bravo,"
            lbEv3.Text = "Kies nu in het menu " & " " & "nummer 4."
        ElseIf lbTel3.Text = "200" And Totaal = 20 And op = 21 Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout !" & " " & "Flink zo,"
            lbEv3.Text = "Kies nu in het menu " & " " & "nummer 4."
        ElseIf lbTel3.Text = "200" And Totaal = 20 And op = 22 Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten !" & " " & "Goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu " & " " & "nummer 4."
        ElseIf lbTel3.Text = "200" And Totaal = 20 And op = 23 Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten !" & " " & "Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu " & " " & "nummer 4."
        ElseIf lbTel3.Text = "200" And Totaal = 20 And op = 24 Then
            picFier.Visible = True
            lbEv1.Text = "Vier   fouten !" & " " & "Toch nog goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu " & " " & "nummer 4."
        ElseIf lbTel3.Text = "200" And Totaal = 20 And op >= 25 Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten !" & " " & "Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw" & " " & " nummer 3."

        ElseIf lbTel4.Text = "200" And Totaal = 20 And op = 20 Then
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist !" & " " & "Bravo,"
            lbEv3.Text = "Kies nu in het menu " & " " & "nummer 5."
        ElseIf lbTel4.Text = "200" And Totaal = 20 And op = 21 Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout !" & " " & "Flink zo,"
            lbEv3.Text = "Kies nu in het menu " & " " & "nummer 5."
        ElseIf lbTel4.Text = "200" And Totaal = 20 And op = 22 Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten !" & " " & "Goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu " & " " & "nummer 5."
        ElseIf lbTel4.Text = "200" And Totaal = 20 And op = 23 Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten !" & " " & "Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu " & " " & "nummer 5."
        ElseIf lbTel4.Text = "200" And Totaal = 20 And op = 24 Then
            picFier.Visible = True
            lbEv1.Text = "Vier   fouten !" & " " & "Toch nog goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu " & " " & "nummer 5."
        ElseIf lbTel4.Text = "200" And Totaal = 20 And op >= 25 Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten !" & " " & "Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw" & " " & " nummer 4."

        ElseIf lbTel5.Text = "200" And Totaal = 20 And op = 20 Then
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist !" & " " & "Bravo,"
            lbEv3.Text = "Kies nu in het menu " & " " & "nummer 6."
        ElseIf lbTel5.Text = "200" And Totaal = 20 And op = 21 Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout !" & " " & "Flink zo,"
            lbEv3.Text = "Kies nu in het menu " & " " & "nummer 6."
        ElseIf lbTel5.Text = "200" And Totaal = 20 And op = 22 Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten !" & " " & "Goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu " & " " & "nummer 6."
        ElseIf lbTel5.Text = "200" And Totaal = 20 And op = 23 Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten !" & " " & "Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu " & " " & "nummer 6."
        ElseIf lbTel5.Text = "200" And Totaal = 20 And op = 24 Then
            picFier.Visible = True
            lbEv1.Text = "Vier   fouten !" & " " & "Toch nog goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu " & " " & "nummer 6."
        ElseIf lbTel5.Text = "200" And Totaal = 20 And op >= 25 Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten !" & " " & "Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw" & " " & " nummer 5."

        ElseIf lbTel6.Text = "200" And Totaal = 20 And op = 20 Then
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist !" & " " & "Bravo,"
            lbEv3.Text = "Kies nu in het menu " & " " & "nummer 7."
        ElseIf lbTel6.Text = "200" And Totaal = 20 And op = 21 Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout !" & " " & "Flink zo,"
            lbEv3.Text = "Kies nu in het menu " & " " & "nummer 7."
        ElseIf lbTel6.Text = "200" And Totaal = 20 And op = 22 Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten !" & " " & "Goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu " & " " & "nummer 7."
        ElseIf lbTel6.Text = "200" And Totaal = 20 And op = 23 Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten !" & " " & "Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu " & " " & "nummer 7."
        ElseIf lbTel6.Text = "200" And Totaal = 20 And op = 24 Then
            picFier.Visible = True
            lbEv1.Text = "Vier   fouten !" & " " & "Toch nog goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu " & " " & "nummer 7."
        ElseIf lbTel6.Text = "200" And Totaal = 20 And op >= 25 Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten !" & " " & "Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw" & " " & " nummer 6."

        ElseIf lbTel7.Text = "200" And Totaal = 20 And op = 20 Then
            picBlij.Visible = True
            lbEv1.Text = "Alles  juist !" & " " & "Bravo,"
            lbEv3.Text = "Kies nu in het menu " & " " & "nummer 8."
        ElseIf lbTel7.Text = "200" And Totaal = 20 And op = 21 Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout !" & " " & "Flink zo,"
            lbEv3.Text = "Kies nu in het menu " & " " & "nummer 8."
        ElseIf lbTel7.Text = "200" And Totaal = 20 And op = 22 Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten !" & " " & "Goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu " & " " & "nummer 8."
        ElseIf lbTel7.Text = "200" And Totaal = 20 And op = 23 Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten !" & " " & "Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu " & " " & "nummer 8."
        ElseIf lbTel7.Text = "200" And Totaal = 20 And op = 24 Then
            picFier.Visible = True
            lbEv1.Text = "Vier   fouten !" & " " & "Toch nog goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu " & " " & "nummer 8."
        ElseIf lbTel7.Text = "200" And Totaal = 20 And op >= 25 Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten !" & " " & "Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw" & " " & " nummer 7."

        ElseIf lbTel8.Text = "200" And Totaal = 20 And op = 20 Then
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist !" & " " & "Bravo,"
            lbEv3.Text = "Kies nu in het menu " & " " & "nummer 9."
        ElseIf lbTel8.Text = "200" And Totaal = 20 And op = 21 Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout !" & " " & "Flink zo,"
            lbEv3.Text = "Kies nu in het menu " & " " & "nummer 9."
        ElseIf lbTel8.Text = "200" And Totaal = 20 And op = 22 Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten !" & " " & "Goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu " & " " & "nummer 9."
        ElseIf lbTel8.Text = "200" And Totaal = 20 And op = 23 Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten !" & " " & "Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu " & " " & "nummer 9."
        ElseIf lbTel8.Text = "200" And Totaal = 20 And op = 24 Then
            picFier.Visible = True
            lbEv1.Text = "Vier   fouten !" & " " & "Toch nog goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu " & " " & "nummer 9."
        ElseIf lbTel8.Text = "200" And Totaal = 20 And op >= 25 Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten !" & " " & "Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw" & " " & " nummer 8."
        ElseIf lbTel9.Text = "200" And Totaal = 20 And op = 20 Then
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist !" & " " & "Bravo,"
            lbEv3.Text = "Kies nu in het menu " & " " & "nummer 10."
        ElseIf lbTel9.Text = "200" And Totaal = 20 And op = 21 Then
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout !" & " " & "Flink zo,"
            lbEv3.Text = "Kies nu in het menu " & " " & "nummer 10."
        ElseIf lbTel9.Text = "200" And Totaal = 20 And op = 22 Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten !" & " " & "Goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu " & " " & "nummer 10."
        ElseIf lbTel9.Text = "200" And Totaal = 20 And op = 23 Then
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten !" & " " & "Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu " & " " & "nummer 10."
        ElseIf lbTel9.Text = "200" And Totaal = 20 And op = 24 Then
            picFier.Visible = True
            lbEv1.Text = "Vier   fouten !" & " " & "Toch nog goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu " & " " & "nummer 10."
        ElseIf lbTel9.Text = "200" And Totaal = 20 And op >= 25 Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten !" & " " & "Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw" & " " & " nummer 9."
        ElseIf lbTel10.Text = "200" And Totaal = 20 And op = 20 Then
            ' Exercise 10 has no next menu number, so a pass tells the pupil to stop while a
            ' fail still points back to number 10.
            evaluatiepanel.Visible = True
            ' These branches set evaluatiepanel visible again, although the "200" block above has
            ' already shown it in this tick.
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist !" & " " & "Bravo,"
            lbEv3.Text = "Je mag stoppen."
        ElseIf lbTel10.Text = "200" And Totaal = 20 And op = 21 Then
            evaluatiepanel.Visible = True
            picBlij.Visible = True
            lbEv1.Text = "Maar één fout !" & " " & "Flink zo,"
            lbEv3.Text = "Je mag stoppen."
        ElseIf lbTel10.Text = "200" And Totaal = 20 And op = 22 Then
            evaluatiepanel.Visible = True
            picFier.Visible = True
            lbEv1.Text = "Twee fouten !" & " " & "Goed gewerkt,"
            lbEv3.Text = "Je mag stoppen."
        ElseIf lbTel10.Text = "200" And Totaal = 20 And op = 23 Then
            evaluatiepanel.Visible = True
            picFier.Visible = True
            lbEv1.Text = "Drie   fouten !" & " " & "Toch goed gewerkt,"
            lbEv3.Text = "Je mag stoppen."
        ElseIf lbTel10.Text = "200" And Totaal = 20 And op = 24 Then
            evaluatiepanel.Visible = True
            picFier.Visible = True
            lbEv1.Text = "Vier   fouten !" & " " & "Toch nog goed gewerkt,"
            lbEv3.Text = "Je mag stoppen."
        ElseIf lbTel10.Text = "200" And Totaal = 20 And op >= 25 Then
            evaluatiepanel.Visible = True
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten !" & " " & "Goed nadenken,"
            ' The fail text for exercise 10 points back to number 10, not to a next menu entry.
            lbEv3.Text = "Kies nu in het menu opnieuw" & " " & " nummer 10."
        End If

    End Sub

End Class
