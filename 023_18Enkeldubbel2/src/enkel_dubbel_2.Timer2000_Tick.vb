' Moves a typing exercise form on by one step after a short pause. Each tick hides the feedback
' left from the previous answer. It then reads the counter labels lbTel1 to lbTel8 to choose what
' the next item shows. Each counter belongs to one exercise: its text, "2" to "20", picks the
' word, sound, highlighted input box or sentence pair for that step, and "21" marks the end of the
' exercise. At the end the tick opens the evaluation panel, passes the grade to resultaat_invoegen
' and picks a picture and message from op. The handler reads the controls and the fields Totaal,
' op, Goed and Fout as they stand, so the counters must already hold the next item's number when
' the timer fires.
Partial Public Class enkel_dubbel_2
    Inherits System.Windows.Forms.Form


    Private Sub Timer2000_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2000.Tick
        ' Turning the timer off first makes each tick a one-shot step. Without it the handler
        ' would run again every interval, setting focus, sounds and the evaluation panel over and
        ' over.
        Timer2000.Enabled = False

        ' Only the first visible label in the order goed1, goed2, goed3 is hidden, together with a
        ' raad label. The ElseIf chain stops there, so at most one pair is cleared per tick, and
        ' the feedback for the previous answer stays on screen only for the timer's interval.
        If goed1.Visible = True Then
            goed1.Visible = False
            raad1.Visible = False
        ElseIf goed2.Visible = True Then
            goed2.Visible = False
            raad2.Visible = False
        ElseIf goed3.Visible = True Then
            goed3.Visible = False
            raad2.Visible = False
        End If

        ' Maps the first exercise's counter to the word shown in woord and the sound assigned to
        ' audio.URL. For example, lbTel1 showing "5" puts balken in woord and points audio at
        ' balken.mp3. The tests compare label text, so a value such as "05" matches nothing and
        ' leaves both unchanged. No branch handles "21" here, so at the end woord keeps the last
        ' word.
        If lbTel1.Text = "2" Then
            woord.Text = "poten"
            audio.URL = "C:\Cyrono-cd\Geluiden\poten.mp3"
        ElseIf lbTel1.Text = "3" Then
            woord.Text = "reden"
            audio.URL = "C:\Cyrono-cd\Geluiden\reden.mp3"
        ElseIf lbTel1.Text = "4" Then
            woord.Text = "stokken"
            audio.URL = "C:\Cyrono-cd\Geluiden\stokken.mp3"
        ElseIf lbTel1.Text = "5" Then
            woord.Text = "balken"
            audio.URL = "C:\Cyrono-cd\Geluiden\balken.mp3"
        ElseIf lbTel1.Text = "6" Then
            woord.Text = "zaken"
            audio.URL = "C:\Cyrono-cd\Geluiden\zaken.mp3"
        ElseIf lbTel1.Text = "7" Then
            woord.Text = "zakken"
            audio.URL = "C:\Cyrono-cd\Geluiden\zakken.mp3"
        ElseIf lbTel1.Text = "8" Then
            woord.Text = "spelen"
            audio.URL = "C:\Cyrono-cd\Geluiden\spelen.mp3"
        ElseIf lbTel1.Text = "9" Then
            woord.Text = "spelden"
            audio.URL = "C:\Cyrono-cd\Geluiden\spelden.mp3"
        ElseIf lbTel1.Text = "10" Then
            woord.Text = "ballen"
            audio.URL = "C:\Cyrono-cd\Geluiden\ballen.mp3"
        ElseIf lbTel1.Text = "11" Then
            woord.Text = "molen"
            audio.URL = "C:\Cyrono-cd\Geluiden\molen.mp3"
        ElseIf lbTel1.Text = "12" Then
            woord.Text = "balen"
            audio.URL = "C:\Cyrono-cd\Geluiden\balen.mp3"
        ElseIf lbTel1.Text = "13" Then
            woord.Text = "tonnen"
            audio.URL = "C:\Cyrono-cd\Geluiden\tonnen.mp3"
        ElseIf lbTel1.Text = "14" Then
            woord.Text = "stoken"
            audio.URL = "C:\Cyrono-cd\Geluiden\stoken.mp3"
        ElseIf lbTel1.Text = "15" Then
            woord.Text = "weten"
            audio.URL = "C:\Cyrono-cd\Geluiden\weten.mp3"
        ElseIf lbTel1.Text = "16" Then
            woord.Text = "redden"
            audio.URL = "C:\Cyrono-cd\Geluiden\redden.mp3"
        ElseIf lbTel1.Text = "17" Then
            woord.Text = "wetten"
            audio.URL = "C:\Cyrono-cd\Geluiden\wetten.mp3"
        ElseIf lbTel1.Text = "18" Then
            woord.Text = "manen"
            audio.URL = "C:\Cyrono-cd\Geluiden\manen.mp3"
        ElseIf lbTel1.Text = "19" Then
            woord.Text = "potten"
            audio.URL = "C:\Cyrono-cd\Geluiden\potten.mp3"
        ElseIf lbTel1.Text = "20" Then
            woord.Text = "tonen"
            audio.URL = "C:\Cyrono-cd\Geluiden\tonen.mp3"
        End If

        ' The three word blocks are separate If statements, not one chain, so each runs in turn.
        ' If more than one of lbTel1, lbTel2 and lbTel3 held a value from 2 to 20, each later
        ' block would overwrite woord and audio, and lbTel3's word would win.
        If lbTel2.Text = "2" Then
            woord.Text = "aapjes"
            audio.URL = "C:\Cyrono-cd\Geluiden\aapjes.mp3"
        ElseIf lbTel2.Text = "3" Then
            woord.Text = "namen"
            audio.URL = "C:\Cyrono-cd\Geluiden\namen.mp3"
        ElseIf lbTel2.Text = "4" Then
            woord.Text = "slapen"
            audio.URL = "C:\Cyrono-cd\Geluiden\slapen.mp3"
        ElseIf lbTel2.Text = "5" Then
            woord.Text = "draden"
            audio.URL = "C:\Cyrono-cd\Geluiden\draden.mp3"
        ElseIf lbTel2.Text = "6" Then
            woord.Text = "huistaak"
            audio.URL = "C:\Cyrono-cd\Geluiden\huistaak.mp3"
        ElseIf lbTel2.Text = "7" Then
            woord.Text = "paardje"
            audio.URL = "C:\Cyrono-cd\Geluiden\paardje.mp3"
        ElseIf lbTel2.Text = "8" Then
            woord.Text = "manden"
            audio.URL = "C:\Cyrono-cd\Geluiden\manden.mp3"
        ElseIf lbTel2.Text = "9" Then
            woord.Text = "maanden"
            audio.URL = "C:\Cyrono-cd\Geluiden\maanden.mp3"
        ElseIf lbTel2.Text = "10" Then
            woord.Text = "palen"
            audio.URL = "C:\Cyrono-cd\Geluiden\palen.mp3"
        ElseIf lbTel2.Text = "11" Then
            woord.Text = "kannen"
            audio.URL = "C:\Cyrono-cd\Geluiden\kannen.mp3"
        ElseIf lbTel2.Text = "12" Then
            woord.Text = "knapen"
            audio.URL = "C:\Cyrono-cd\Geluiden\knapen.mp3"
        ElseIf lbTel2.Text = "13" Then
            woord.Text = "jaren"
            audio.URL = "C:\Cyrono-cd\Geluiden\jaren.mp3"
        ElseIf lbTel2.Text = "14" Then
            woord.Text = "bestraal"
            audio.URL = "C:\Cyrono-cd\Geluiden\bestraal.mp3"
        ElseIf lbTel2.Text = "15" Then
            woord.Text = "bakker"
            audio.URL = "C:\Cyrono-cd\Geluiden\bakker.mp3"
        ElseIf lbTel2.Text = "16" Then
            woord.Text = "vlaggen"
            audio.URL = "C:\Cyrono-cd\Geluiden\vlaggen.mp3"
        ElseIf lbTel2.Text = "17" Then
            woord.Text = "dagen"
            audio.URL = "C:\Cyrono-cd\Geluiden\dagen.mp3"
        ElseIf lbTel2.Text = "18" Then
            woord.Text = "knappe"
            audio.URL = "C:\Cyrono-cd\Geluiden\knappe.mp3"
        ElseIf lbTel2.Text = "19" Then
            woord.Text = "paaltje"
            audio.URL = "C:\Cyrono-cd\Geluiden\paaltje.mp3"
        ElseIf lbTel2.Text = "20" Then
            woord.Text = "jassen"
            audio.URL = "C:\Cyrono-cd\Geluiden\jassen.mp3"
        ElseIf lbTel2.Text = "21" Then
            ' At "21" the second exercise has no item left, so the word box is emptied. audio.URL
            ' keeps its earlier value here, and the evaluation blocks further down then assign the
            ' closing sound.
            woord.Text = ""
        End If

        ' Same mapping for the third exercise, with its own word list. The word molen appears here
        ' under value "9" and in the first exercise under "11", so the same sound file is reached
        ' from two counters.
        If lbTel3.Text = "2" Then
            woord.Text = "mossel"
            audio.URL = "C:\Cyrono-cd\Geluiden\mossel.mp3"
        ElseIf lbTel3.Text = "3" Then
            woord.Text = "voordeur"
            audio.URL = "C:\Cyrono-cd\Geluiden\voordeur.mp3"
        ElseIf lbTel3.Text = "4" Then
            woord.Text = "verkoop"
            audio.URL = "C:\Cyrono-cd\Geluiden\verkoop.mp3"
        ElseIf lbTel3.Text = "5" Then
            woord.Text = "boter"
            audio.URL = "C:\Cyrono-cd\Geluiden\boter.mp3"
        ElseIf lbTel3.Text = "6" Then
            woord.Text = "boze"
            audio.URL = "C:\Cyrono-cd\Geluiden\boze.mp3"
        ElseIf lbTel3.Text = "7" Then
            woord.Text = "koppen"
            audio.URL = "C:\Cyrono-cd\Geluiden\koppen.mp3"
        ElseIf lbTel3.Text = "8" Then
            woord.Text = "mollen"
            audio.URL = "C:\Cyrono-cd\Geluiden\mollen.mp3"
        ElseIf lbTel3.Text = "9" Then
            woord.Text = "molen"
            audio.URL = "C:\Cyrono-cd\Geluiden\molen.mp3"
        ElseIf lbTel3.Text = "10" Then
            woord.Text = "loper"
            audio.URL = "C:\Cyrono-cd\Geluiden\loper.mp3"
        ElseIf lbTel3.Text = "11" Then
            woord.Text = "schooltje"
            audio.URL = "C:\Cyrono-cd\Geluiden\schooltje.mp3"
        ElseIf lbTel3.Text = "12" Then
            woord.Text = "bommen"
            audio.URL = "C:\Cyrono-cd\Geluiden\bommen.mp3"
        ElseIf lbTel3.Text = "13" Then
            woord.Text = "boompjes"
            audio.URL = "C:\Cyrono-cd\Geluiden\boompjes.mp3"
        ElseIf lbTel3.Text = "14" Then
            woord.Text = "bossen"
            audio.URL = "C:\Cyrono-cd\Geluiden\bossen.mp3"
        ElseIf lbTel3.Text = "15" Then
            woord.Text = "beton"
            audio.URL = "C:\Cyrono-cd\Geluiden\beton.mp3"
        ElseIf lbTel3.Text = "16" Then
            woord.Text = "beloof"
            audio.URL = "C:\Cyrono-cd\Geluiden\beloof.mp3"
        ElseIf lbTel3.Text = "17" Then
            woord.Text = "foppen"
            audio.URL = "C:\Cyrono-cd\Geluiden\foppen.mp3"
        ElseIf lbTel3.Text = "18" Then
            woord.Text = "gewoon"
            audio.URL = "C:\Cyrono-cd\Geluiden\gewoon.mp3"
        ElseIf lbTel3.Text = "19" Then
            woord.Text = "rover"
            audio.URL = "C:\Cyrono-cd\Geluiden\rover.mp3"
        ElseIf lbTel3.Text = "20" Then
            woord.Text = "bomen"
            audio.URL = "C:\Cyrono-cd\Geluiden\bomen.mp3"
        ElseIf lbTel3.Text = "21" Then
            ' Empties the word box at the end of the third exercise, just as the "21" case of the
            ' second exercise does.
            woord.Text = ""
        End If

        ' Exercises four to six share one column of input boxes, tb2 to tb20, so one chain serves
        ' all three counters. The chain tests values in rising order and stops at the first hit.
        ' For example, with lbTel4 at "9" and lbTel5 at "3", the "3" test comes first and tb3 is
        ' highlighted, not tb9. No word or sound is set here, and "21" matches no branch.
        If lbTel4.Text = "2" Or lbTel5.Text = "2" Or lbTel6.Text = "2" Then
            ' The LemonChiffon background marks the box to type in now. This handler never resets
            ' earlier boxes, so every box reached so far stays coloured.
            tb2.BackColor = Color.LemonChiffon
            ' Focus moves to the highlighted box so typing goes straight into it without a click.
            tb2.Focus()
        ElseIf lbTel4.Text = "3" Or lbTel5.Text = "3" Or lbTel6.Text = "3" Then
            tb3.BackColor = Color.LemonChiffon
            tb3.Focus()
        ElseIf lbTel4.Text = "4" Or lbTel5.Text = "4" Or lbTel6.Text = "4" Then
            tb4.BackColor = Color.LemonChiffon
            tb4.Focus()
        ElseIf lbTel4.Text = "5" Or lbTel5.Text = "5" Or lbTel6.Text = "5" Then
            tb5.BackColor = Color.LemonChiffon
            tb5.Focus()
        ElseIf lbTel4.Text = "6" Or lbTel5.Text = "6" Or lbTel6.Text = "6" Then
            tb6.BackColor = Color.LemonChiffon
            tb6.Focus()
        ElseIf lbTel4.Text = "7" Or lbTel5.Text = "7" Or lbTel6.Text = "7" Then
            tb7.BackColor = Color.LemonChiffon
            tb7.Focus()
        ElseIf lbTel4.Text = "8" Or lbTel5.Text = "8" Or lbTel6.Text = "8" Then
            tb8.BackColor = Color.LemonChiffon
            tb8.Focus()
        ElseIf lbTel4.Text = "9" Or lbTel5.Text = "9" Or lbTel6.Text = "9" Then
            tb9.BackColor = Color.LemonChiffon
            tb9.Focus()
        ElseIf lbTel4.Text = "10" Or lbTel5.Text = "10" Or lbTel6.Text = "10" Then
            tb10.BackColor = Color.LemonChiffon
            tb10.Focus()
        ElseIf lbTel4.Text = "11" Or lbTel5.Text = "11" Or lbTel6.Text = "11" Then
            tb11.BackColor = Color.LemonChiffon
            tb11.Focus()
        ElseIf lbTel4.Text = "12" Or lbTel5.Text = "12" Or lbTel6.Text = "12" Then
            tb12.BackColor = Color.LemonChiffon
            tb12.Focus()
        ElseIf lbTel4.Text = "13" Or lbTel5.Text = "13" Or lbTel6.Text = "13" Then
            tb13.BackColor = Color.LemonChiffon
            tb13.Focus()
        ElseIf lbTel4.Text = "14" Or lbTel5.Text = "14" Or lbTel6.Text = "14" Then
            tb14.BackColor = Color.LemonChiffon
            tb14.Focus()
        ElseIf lbTel4.Text = "15" Or lbTel5.Text = "15" Or lbTel6.Text = "15" Then
            tb15.BackColor = Color.LemonChiffon
            tb15.Focus()
        ElseIf lbTel4.Text = "16" Or lbTel5.Text = "16" Or lbTel6.Text = "16" Then
            tb16.BackColor = Color.LemonChiffon
            tb16.Focus()
        ElseIf lbTel4.Text = "17" Or lbTel5.Text = "17" Or lbTel6.Text = "17" Then
            tb17.BackColor = Color.LemonChiffon
            tb17.Focus()
        ElseIf lbTel4.Text = "18" Or lbTel5.Text = "18" Or lbTel6.Text = "18" Then
            tb18.BackColor = Color.LemonChiffon
            tb18.Focus()
        ElseIf lbTel4.Text = "19" Or lbTel5.Text = "19" Or lbTel6.Text = "19" Then
            tb19.BackColor = Color.LemonChiffon
            tb19.Focus()
        ElseIf lbTel4.Text = "20" Or lbTel5.Text = "20" Or lbTel6.Text = "20" Then
            tb20.BackColor = Color.LemonChiffon
            tb20.Focus()
        End If

        ' The seventh exercise has its own boxes with a d suffix. Besides highlighting the box, it
        ' writes the word pair for the item and picks a sound named after the counter. For
        ' example, value "6" highlights tb6d, shows kwelen -- kwellen and points audio at 6a.mp3.
        If lbTel7.Text = "2" Then
            tb2d.BackColor = Color.LemonChiffon
            tb2d.Focus()
            ' Items 2 to 10 write their pair into woord1; items 11 to 20 use woord2 instead.
            woord1.Text = "kramen -- krammen"
            audio.URL = "C:\Cyrono-cd\Geluiden\2a.mp3"
        ElseIf lbTel7.Text = "3" Then
            tb3d.BackColor = Color.LemonChiffon
            tb3d.Focus()
            woord1.Text = "reken  --  rekken"
            audio.URL = "C:\Cyrono-cd\Geluiden\3a.mp3"
        ElseIf lbTel7.Text = "4" Then
            tb4d.BackColor = Color.LemonChiffon
            tb4d.Focus()
            woord1.Text = "weten  --  wetten"
            audio.URL = "C:\Cyrono-cd\Geluiden\4a.mp3"
        ElseIf lbTel7.Text = "5" Then
            tb5d.BackColor = Color.LemonChiffon
            tb5d.Focus()
            woord1.Text = "bomen  --  bommen"
            audio.URL = "C:\Cyrono-cd\Geluiden\5a.mp3"
        ElseIf lbTel7.Text = "6" Then
            tb6d.BackColor = Color.LemonChiffon
            tb6d.Focus()
            woord1.Text = "kwelen  --  kwellen"
            audio.URL = "C:\Cyrono-cd\Geluiden\6a.mp3"
        ElseIf lbTel7.Text = "7" Then
            tb7d.BackColor = Color.LemonChiffon
            tb7d.Focus()
            woord1.Text = "roken  --  rokken"
            audio.URL = "C:\Cyrono-cd\Geluiden\7a.mp3"
        ElseIf lbTel7.Text = "8" Then
            tb8d.BackColor = Color.LemonChiffon
            tb8d.Focus()
            woord1.Text = "reden  --  redden"
            audio.URL = "C:\Cyrono-cd\Geluiden\8a.mp3"
        ElseIf lbTel7.Text = "9" Then
            tb9d.BackColor = Color.LemonChiffon
            tb9d.Focus()
            woord1.Text = "tonen  --  tonnen"
            audio.URL = "C:\Cyrono-cd\Geluiden\9a.mp3"
        ElseIf lbTel7.Text = "10" Then
            tb10d.BackColor = Color.LemonChiffon
            tb10d.Focus()
            woord1.Text = "reken  --  rekken"
            audio.URL = "C:\Cyrono-cd\Geluiden\10a.mp3"
        ElseIf lbTel7.Text = "11" Then
            ' Item 11 is the hand-over point between the two pair labels: woord1 is emptied here
            ' before woord2 takes the pair. Items 12 to 20 write only woord2 and rely on this step
            ' having cleared woord1, so only one pair is visible at a time.
            tb11d.BackColor = Color.LemonChiffon
            tb11d.Focus()
            woord1.Text = ""
            woord2.Text = "bomen  --  bommen"
            audio.URL = "C:\Cyrono-cd\Geluiden\11a.mp3"
        ElseIf lbTel7.Text = "12" Then
            tb12d.BackColor = Color.LemonChiffon
            tb12d.Focus()
            woord2.Text = "roken  --  rokken"
            audio.URL = "C:\Cyrono-cd\Geluiden\12a.mp3"
        ElseIf lbTel7.Text = "13" Then
            tb13d.BackColor = Color.LemonChiffon
            tb13d.Focus()
            woord2.Text = "kwelen  --  kwellen"
            audio.URL = "C:\Cyrono-cd\Geluiden\13a.mp3"
        ElseIf lbTel7.Text = "14" Then
            tb14d.BackColor = Color.LemonChiffon
            tb14d.Focus()
            woord2.Text = "reden  --  redden"
            audio.URL = "C:\Cyrono-cd\Geluiden\14a.mp3"
        ElseIf lbTel7.Text = "15" Then
            tb15d.BackColor = Color.LemonChiffon
            tb15d.Focus()
            woord2.Text = "zegen  --  zeggen"
            audio.URL = "C:\Cyrono-cd\Geluiden\15a.mp3"
        ElseIf lbTel7.Text = "16" Then
            tb16d.BackColor = Color.LemonChiffon
            tb16d.Focus()
            woord2.Text = "dopen  --  doppen"
            audio.URL = "C:\Cyrono-cd\Geluiden\16a.mp3"
        ElseIf lbTel7.Text = "17" Then
            tb17d.BackColor = Color.LemonChiffon
            tb17d.Focus()
            woord2.Text = "zonen  --  zonnen"
            audio.URL = "C:\Cyrono-cd\Geluiden\17a.mp3"
        ElseIf lbTel7.Text = "18" Then
            tb18d.BackColor = Color.LemonChiffon
            tb18d.Focus()
            woord2.Text = "zegen  --  zeggen"
            audio.URL = "C:\Cyrono-cd\Geluiden\18a.mp3"
        ElseIf lbTel7.Text = "19" Then
            tb19d.BackColor = Color.LemonChiffon
            tb19d.Focus()
            woord2.Text = "tonen  --  tonnen"
            audio.URL = "C:\Cyrono-cd\Geluiden\19a.mp3"
        ElseIf lbTel7.Text = "20" Then
            tb20d.BackColor = Color.LemonChiffon
            tb20d.Focus()
            woord2.Text = "zonen  --  zonnen"
            audio.URL = "C:\Cyrono-cd\Geluiden\20a.mp3"
        ElseIf lbTel7.Text = "21" Then
            ' At "21" the last pair is removed and no box is highlighted. The sound is left to the
            ' evaluation blocks below.
            woord2.Text = ""
        End If

        ' The eighth exercise uses boxes with an e suffix and a PaleGoldenrod background. It also
        ' empties each box before focusing it, so a new item starts blank even if the box held
        ' text.
        If lbTel8.Text = "2" Then
            tb2e.BackColor = Color.PaleGoldenrod
            tb2e.Text = ""
            tb2e.Focus()
        ElseIf lbTel8.Text = "3" Then
            tb3e.BackColor = Color.PaleGoldenrod
            tb3e.Text = ""
            tb3e.Focus()
            ' Only the odd values 3 to 19 change the consonant pair in groep and set a sound,
            ' whose number is (n + 1) / 2. For example, "7" gives (7 + 1) / 2 = 4, so groep shows
            ' k     kk and 4.mp3 is assigned. Each even value keeps the group set by the odd value
            ' before it, so items 3 and 4, 5 and 6 and so on share one group.
            groep.Text = "m     mm"
            audio.URL = "C:\Cyrono-cd\Geluiden\2.mp3"
        ElseIf lbTel8.Text = "4" Then
            tb4e.BackColor = Color.PaleGoldenrod
            tb4e.Text = ""
            tb4e.Focus()
        ElseIf lbTel8.Text = "5" Then
            tb5e.BackColor = Color.PaleGoldenrod
            tb5e.Text = ""
            tb5e.Focus()
            groep.Text = "r     rr"
            audio.URL = "C:\Cyrono-cd\Geluiden\3.mp3"
        ElseIf lbTel8.Text = "6" Then
            tb6e.BackColor = Color.PaleGoldenrod
            tb6e.Text = ""
            tb6e.Focus()
        ElseIf lbTel8.Text = "7" Then
            tb7e.BackColor = Color.PaleGoldenrod
            tb7e.Text = ""
            tb7e.Focus()
            groep.Text = "k     kk"
            audio.URL = "C:\Cyrono-cd\Geluiden\4.mp3"
        ElseIf lbTel8.Text = "8" Then
            tb8e.BackColor = Color.PaleGoldenrod
            tb8e.Text = ""
            tb8e.Focus()
        ElseIf lbTel8.Text = "9" Then
            tb9e.BackColor = Color.PaleGoldenrod
            tb9e.Text = ""
            tb9e.Focus()
            groep.Text = "s     ss"
            audio.URL = "C:\Cyrono-cd\Geluiden\5.mp3"
        ElseIf lbTel8.Text = "10" Then
            tb10e.BackColor = Color.PaleGoldenrod
            tb10e.Text = ""
            tb10e.Focus()
        ElseIf lbTel8.Text = "11" Then
            tb11e.BackColor = Color.PaleGoldenrod
            tb11e.Text = ""
            tb11e.Focus()
            groep.Text = "n     nn"
            audio.URL = "C:\Cyrono-cd\Geluiden\6.mp3"
        ElseIf lbTel8.Text = "12" Then
            tb12e.BackColor = Color.PaleGoldenrod
            tb12e.Text = ""
            tb12e.Focus()
        ElseIf lbTel8.Text = "13" Then
            tb13e.BackColor = Color.PaleGoldenrod
            tb13e.Text = ""
            tb13e.Focus()
            groep.Text = "g     gg"
            audio.URL = "C:\Cyrono-cd\Geluiden\7.mp3"
        ElseIf lbTel8.Text = "14" Then
            tb14e.BackColor = Color.PaleGoldenrod
            tb14e.Text = ""
            tb14e.Focus()
        ElseIf lbTel8.Text = "15" Then
            tb15e.BackColor = Color.PaleGoldenrod
            tb15e.Text = ""
            tb15e.Focus()
            groep.Text = "b     bb"
            audio.URL = "C:\Cyrono-cd\Geluiden\8.mp3"
        ElseIf lbTel8.Text = "16" Then
            tb16e.BackColor = Color.PaleGoldenrod
            tb16e.Text = ""
            tb16e.Focus()
        ElseIf lbTel8.Text = "17" Then
            tb17e.BackColor = Color.PaleGoldenrod
            tb17e.Text = ""
            tb17e.Focus()
            groep.Text = "d     dd"
            audio.URL = "C:\Cyrono-cd\Geluiden\9.mp3"
        ElseIf lbTel8.Text = "18" Then
            tb18e.BackColor = Color.PaleGoldenrod
            tb18e.Text = ""
            tb18e.Focus()
        ElseIf lbTel8.Text = "19" Then
            tb19e.BackColor = Color.PaleGoldenrod
            tb19e.Text = ""
            tb19e.Focus()
            groep.Text = "f     ff"
            audio.URL = "C:\Cyrono-cd\Geluiden\10.mp3"
        ElseIf lbTel8.Text = "20" Then
            tb20e.BackColor = Color.PaleGoldenrod
            tb20e.Text = ""
            tb20e.Focus()
        ElseIf lbTel8.Text = "21" Then
            ' At "21" the group label is cleared. As with the other exercises, the closing sound
            ' comes from the evaluation below.
            groep.Text = ""
        End If

        '------------------------------------A-evaluatie
        If lbTel1.Text = "21" And Totaal = "20" And op >= "23" Or lbTel2.Text = "21" And Totaal = "20" And op >= "23" Or lbTel3.Text = "21" And Totaal = "20" And op >= "23" Or lbTel4.Text = "21" And Totaal = "20" And op >= "23" Or lbTel5.Text = "21" And Totaal = "20" And op >= "23" Or lbTel6.Text = "21" And Totaal = "20" And op >= "23" Or lbTel7.Text = "21" And Totaal = "20" And op >= "23" Or lbTel8.Text = "21" And Totaal = "20" And op >= "23" Then
            ' Reached when any counter is "21", Totaal is "20" and op is at least "23". And binds
            ' tighter than Or, so the long condition above is eight separate three-part tests
            ' joined by Or, and one true group is enough. The grade becomes "-" and audio.URL is
            ' replaced with logoff.wav, overriding any sound set earlier in this tick.
            voldoende.Text = "-"
            evaluatiepanel.Visible = True
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\logoff.wav"
        ElseIf lbTel1.Text = "21" Or lbTel2.Text = "21" Or lbTel3.Text = "21" Or lbTel4.Text = "21" Or lbTel5.Text = "21" Or lbTel6.Text = "21" Or lbTel7.Text = "21" Or lbTel8.Text = "21" Then
            voldoende.Text = "+"
            evaluatiepanel.Visible = True
            ' Clap.wav is the last value given to audio.URL in this tick whenever this branch
            ' runs, because no later block touches audio.
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\Clap.wav"
        End If

        ' The result is stored only after voldoende has been set above, because its text is passed
        ' as the last argument; moving this block earlier would pass the previous grade. The first
        ' counter found at "21" picks the exercise description, so resultaat_invoegen is called at
        ' most once per tick.
        If lbTel1.Text = "21" And Totaal = "20" Then
            ' The arguments are the exercise description, the tbFam and tbNaam boxes, the Goed and
            ' Fout fields, and the "+" or "-" grade, in that order.
            resultaat_invoegen("1-ENKEL-DUBBEL-2 -- Woorden in twee kolommen typen.", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text)
        ElseIf lbTel2.Text = "21" And Totaal = "20" Then
            resultaat_invoegen("2-ENKEL-DUBBEL-2 -- Woorden met a in drie kolommen typen.", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text)
        ElseIf lbTel3.Text = "21" And Totaal = "20" Then
            resultaat_invoegen("3-ENKEL-DUBBEL-2 -- Woorden met o in drie kolommen typen.", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text)
        ElseIf lbTel4.Text = "21" And Totaal = "20" Then
            resultaat_invoegen("4-ENKEL-DUBBEL-2 -- Woorden zoals stop en brood in het meervoud typen.", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text)
        ElseIf lbTel5.Text = "21" And Totaal = "20" Then
            resultaat_invoegen("5-ENKEL-DUBBEL-2 -- Woorden zoals tonen en ton in het enkel- of in het meervoud typen.", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text)
        ElseIf lbTel6.Text = "21" And Totaal = "20" Then
            resultaat_invoegen("6-ENKEL-DUBBEL-2 -- Van ik-zinnen wij-zinnen maken en omgekeerd.", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text)
        ElseIf lbTel7.Text = "21" And Totaal = "20" Then
            resultaat_invoegen("7-ENKEL-DUBBEL-2 -- Woordparen zoals vlagen-vlaggen invullen in zinnen.", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text)
        ElseIf lbTel8.Text = "21" And Totaal = "20" Then
            resultaat_invoegen("8-ENKEL-DUBBEL-2 -- Medeklinkerkoppels zoals k-kk invullen in zinnen.", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text)
        End If

        ' Picks the feedback picture and two message texts from op once an exercise is complete
        ' with Totaal at "20". The messages show that op "20" means no errors, "21" one, "22" two,
        ' and "23" or more too many. For example, op "21" shows picFier with the one-error line.
        If lbTel1.Text = "21" And Totaal = "20" And op = "20" Then
            ' The ElseIf chain stops at the first match, so only one of picBlij, picFier and
            ' picSip is made visible per tick. None of them is hidden in this handler.
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 2."
        ElseIf lbTel1.Text = "21" And Totaal = "20" And op = "21" Then
            picFier.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 2."
        ElseIf lbTel1.Text = "21" And Totaal = "20" And op = "22" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 2."
        ElseIf lbTel1.Text = "21" And Totaal = "20" And op >= "23" Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 1."

        ElseIf lbTel2.Text = "21" And Totaal = "20" And op = "20" Then
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf lbTel2.Text = "21" And Totaal = "20" And op = "21" Then
            picFier.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf lbTel2.Text = "21" And Totaal = "20" And op = "22" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf lbTel2.Text = "21" And Totaal = "20" And op >= "23" Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 2."

        ElseIf lbTel3.Text = "21" And Totaal = "20" And op = "20" Then
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf lbTel3.Text = "21" And Totaal = "20" And op = "21" Then
            picFier.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf lbTel3.Text = "21" And Totaal = "20" And op = "22" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 4."
        ElseIf lbTel3.Text = "21" And Totaal = "20" And op >= "23" Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 3."

        ElseIf lbTel4.Text = "21" And Totaal = "20" And op = "20" Then
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 5."
        ElseIf lbTel4.Text = "21" And Totaal = "20" And op = "21" Then
            picFier.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 5."
        ElseIf lbTel4.Text = "21" And Totaal = "20" And op = "22" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 5."
        ElseIf lbTel4.Text = "21" And Totaal = "20" And op >= "23" Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 4."

        ElseIf lbTel5.Text = "21" And Totaal = "20" And op = "20" Then
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 6."
        ElseIf lbTel5.Text = "21" And Totaal = "20" And op = "21" Then
            picFier.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 6."
        ElseIf lbTel5.Text = "21" And Totaal = "20" And op = "22" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 6."
        ElseIf lbTel5.Text = "21" And Totaal = "20" And op >= "23" Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 5."

        ElseIf lbTel6.Text = "21" And Totaal = "20" And op = "20" Then
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 7."
        ElseIf lbTel6.Text = "21" And Totaal = "20" And op = "21" Then
            picFier.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 7."
        ElseIf lbTel6.Text = "21" And Totaal = "20" And op = "22" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 7."
        ElseIf lbTel6.Text = "21" And Totaal = "20" And op >= "23" Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 6."

        ElseIf lbTel7.Text = "21" And Totaal = "20" And op = "20" Then
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 8."
        ElseIf lbTel7.Text = "21" And Totaal = "20" And op = "21" Then
            picFier.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 8."
        ElseIf lbTel7.Text = "21" And Totaal = "20" And op = "22" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 8."
        ElseIf lbTel7.Text = "21" And Totaal = "20" And op >= "23" Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 7."

        ElseIf lbTel8.Text = "21" And Totaal = "20" And op = "20" Then
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Je mag stoppen."
        ElseIf lbTel8.Text = "21" And Totaal = "20" And op = "21" Then
            picFier.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Je mag stoppen."
        ElseIf lbTel8.Text = "21" And Totaal = "20" And op = "22" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Je mag stoppen."
        ElseIf lbTel8.Text = "21" And Totaal = "20" And op >= "23" Then
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            ' With more than two errors on the last exercise the pupil is sent back to number 8.
            ' This matches the "-" grade set by the first evaluation branch for the same op and
            ' Totaal values.
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 8."
        End If
    End Sub


End Class
