' Moves a set of eight spelling exercises forward each time a one-shot timer fires. All progress
' lives in the text of the counter labels lbTel1 to lbTel8 and in the form's Goed, Fout, Totaal
' and op values. The handler first hides the previous answer's feedback and resets the prompt. It
' then reads each counter to reveal the next word or sentence choices and pick its audio clip, and
' loads a second word list for exercises 2, 4 and 6 once Goed reaches their threshold. When a
' counter reaches its end value, it shows the evaluation panel, records the result through
' resultaat_invoegen and picks the closing picture and messages. The blocks are separate Ifs run
' top to bottom and several assign audio.URL, so the last matching block decides which clip is
' set.
Imports System.Data.SqlServerCe
Partial Public Class enkel_dubbel_1
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Every decision below compares label Text, so lbTel1 to lbTel8 must only ever hold the values
    ''' tested here ("1" to "21" for most counters, "1" to "3" for lbTel2, lbTel4 and lbTel6). The
    ''' meaning of each value depends on which counter holds it.
    ''' </summary>
    Private Sub Timer2000_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2000.Tick
        ' Turned off first so that each time the timer is enabled elsewhere, exactly one pass
        ' runs. Nothing in this handler enables it again.
        Timer2000.Enabled = False
        ' This is one ElseIf chain, so only the first matching case hides feedback: exercise 8
        ' (goed2 with lbTel8 nonzero) wins over exercise 7, and both win over the generic goed2
        ' and goed1 cases below. Comparing Text with the number 0 makes VB convert the label text
        ' to a number. VB's And does not short-circuit, so both sides are always evaluated.
        If goed2.Visible = True And lbTel8.Text <> 0 Then
            ' Exercise 8 clears its feedback pair and klikX, then rebuilds the prompt from the
            ' name in tbNaam.
            goed2.Visible = False
            raad2.Visible = False
            klikX.Visible = False
            raad0.Text = tbNaam.Text + ", klik op de letter(s) die in de volgende zin passen."
        ElseIf goed1.Visible = True And lbTel7.Text <> 0 Then
            ' Exercise 7's branch hides the goed1 pair and writes a word-choice prompt. Unlike the
            ' exercise 8 branch, it does not touch klikX.
            goed1.Visible = False
            raad1.Visible = False
            raad0.Text = tbNaam.Text + ", klik op het woord dat in de volgende zin past."
        ElseIf lbTel2.Text <> 0 And Goed = 10 Or lbTel4.Text <> 0 And Goed = 13 Or lbTel6.Text <> 0 And Goed = 13 Then
            ' Both feedback pairs are hidden at the threshold, whichever one was showing.
            goed1.Visible = False
            goed2.Visible = False
            raad1.Visible = False
            raad2.Visible = False

            ' At the threshold the prompt background becomes PaleGoldenrod, while the two plain
            ' cases below reset it to LightYellow.
            raad0.BackColor = Color.PaleGoldenrod

        ElseIf goed2.Visible = True Then
            ' Generic case for exercises with no more specific branch above: hide the goed2 pair
            ' and restore the LightYellow prompt background.
            goed2.Visible = False
            raad2.Visible = False

            raad0.BackColor = Color.LightYellow

        ElseIf goed1.Visible = True Then
            ' Same clean-up for the goed1 pair. Only here and in the exercise 8 branch is klikX
            ' hidden.
            goed1.Visible = False
            raad1.Visible = False

            raad0.BackColor = Color.LightYellow
            klikX.Visible = False
        End If

        ' Exercise 1 reveal: a counter value n from 2 to 20 writes its word into label lbn and
        ' selects the clip named after that word. For example, lbTel1 = "5" puts "redden" in lb5
        ' and points audio at redden.mp3. The values "1" and "21" match nothing, so the first tick
        ' and the closing tick reveal no word.
        If lbTel1.Text = "2" Then
            lb2.Text = "tonnen"
            ' Every clip in this handler comes from one fixed folder path. Moving the media means
            ' changing each of these strings.
            audio.URL = "C:\Cyrono-cd\Geluiden\tonnen.mp3"
        ElseIf lbTel1.Text = "3" Then
            lb3.Text = "balken"
            audio.URL = "C:\Cyrono-cd\Geluiden\balken.mp3"
        ElseIf lbTel1.Text = "4" Then
            lb4.Text = "spelen"
            audio.URL = "C:\Cyrono-cd\Geluiden\spelen.mp3"
        ElseIf lbTel1.Text = "5" Then
            lb5.Text = "redden"
            audio.URL = "C:\Cyrono-cd\Geluiden\redden.mp3"
        ElseIf lbTel1.Text = "6" Then
            lb6.Text = "zaken"
            audio.URL = "C:\Cyrono-cd\Geluiden\zaken.mp3"
        ElseIf lbTel1.Text = "7" Then
            lb7.Text = "ballen"
            audio.URL = "C:\Cyrono-cd\Geluiden\ballen.mp3"
        ElseIf lbTel1.Text = "8" Then
            lb8.Text = "potten"
            audio.URL = "C:\Cyrono-cd\Geluiden\potten.mp3"
        ElseIf lbTel1.Text = "9" Then
            lb9.Text = "zakken"
            audio.URL = "C:\Cyrono-cd\Geluiden\zakken.mp3"
        ElseIf lbTel1.Text = "10" Then
            lb10.Text = "molen"
            audio.URL = "C:\Cyrono-cd\Geluiden\molen.mp3"
        ElseIf lbTel1.Text = "11" Then
            lb11.Text = "balen"
            audio.URL = "C:\Cyrono-cd\Geluiden\balen.mp3"
        ElseIf lbTel1.Text = "12" Then
            lb12.Text = "stoken"
            audio.URL = "C:\Cyrono-cd\Geluiden\stoken.mp3"
        ElseIf lbTel1.Text = "13" Then
            lb13.Text = "manen"
            audio.URL = "C:\Cyrono-cd\Geluiden\manen.mp3"
        ElseIf lbTel1.Text = "14" Then
            lb14.Text = "stokken"
            audio.URL = "C:\Cyrono-cd\Geluiden\stokken.mp3"
        ElseIf lbTel1.Text = "15" Then
            lb15.Text = "mannen"
            audio.URL = "C:\Cyrono-cd\Geluiden\mannen.mp3"
        ElseIf lbTel1.Text = "16" Then
            lb16.Text = "spelden"
            audio.URL = "C:\Cyrono-cd\Geluiden\spelden.mp3"
        ElseIf lbTel1.Text = "17" Then
            lb17.Text = "reden"
            audio.URL = "C:\Cyrono-cd\Geluiden\reden.mp3"
        ElseIf lbTel1.Text = "18" Then
            lb18.Text = "wetten"
            audio.URL = "C:\Cyrono-cd\Geluiden\wetten.mp3"
        ElseIf lbTel1.Text = "19" Then
            lb19.Text = "tonen"
            audio.URL = "C:\Cyrono-cd\Geluiden\tonen.mp3"
        ElseIf lbTel1.Text = "20" Then
            lb20.Text = "weten"
            audio.URL = "C:\Cyrono-cd\Geluiden\weten.mp3"
        End If

        ' Exercise 3 uses the same n-to-lbn scheme with its own words. It is a separate If rather
        ' than an ElseIf, so if lbTel1 were also between 2 and 20, this block would overwrite both
        ' the label and audio.URL set above.
        If lbTel3.Text = "2" Then
            lb2.Text = "knappe"
            ' For example, lbTel3 = "2" puts "knappe" in lb2 and selects knappe.mp3.
            audio.URL = "C:\Cyrono-cd\Geluiden\knappe.mp3"
        ElseIf lbTel3.Text = "3" Then
            lb3.Text = "namen"
            audio.URL = "C:\Cyrono-cd\Geluiden\namen.mp3"
        ElseIf lbTel3.Text = "4" Then
            lb4.Text = "slapen"
            audio.URL = "C:\Cyrono-cd\Geluiden\slapen.mp3"
        ElseIf lbTel3.Text = "5" Then
            lb5.Text = "paardje"
            audio.URL = "C:\Cyrono-cd\Geluiden\paardje.mp3"
        ElseIf lbTel3.Text = "6" Then
            lb6.Text = "maanden"
            audio.URL = "C:\Cyrono-cd\Geluiden\maanden.mp3"
        ElseIf lbTel3.Text = "7" Then
            lb7.Text = "huistaak"
            audio.URL = "C:\Cyrono-cd\Geluiden\huistaak.mp3"
        ElseIf lbTel3.Text = "8" Then
            lb8.Text = "kannen"
            audio.URL = "C:\Cyrono-cd\Geluiden\kannen.mp3"
        ElseIf lbTel3.Text = "9" Then
            lb9.Text = "palen"
            audio.URL = "C:\Cyrono-cd\Geluiden\palen.mp3"
        ElseIf lbTel3.Text = "10" Then
            lb10.Text = "ballen"
            audio.URL = "C:\Cyrono-cd\Geluiden\ballen.mp3"
        ElseIf lbTel3.Text = "11" Then
            lb11.Text = "dagen"
            audio.URL = "C:\Cyrono-cd\Geluiden\dagen.mp3"
        ElseIf lbTel3.Text = "12" Then
            lb12.Text = "jaren"
            audio.URL = "C:\Cyrono-cd\Geluiden\jaren.mp3"
        ElseIf lbTel3.Text = "13" Then
            lb13.Text = "jassen"
            audio.URL = "C:\Cyrono-cd\Geluiden\jassen.mp3"
        ElseIf lbTel3.Text = "14" Then
            lb14.Text = "bakker"
            audio.URL = "C:\Cyrono-cd\Geluiden\bakker.mp3"
        ElseIf lbTel3.Text = "15" Then
            lb15.Text = "aapjes"
            audio.URL = "C:\Cyrono-cd\Geluiden\aapjes.mp3"

        ElseIf lbTel3.Text = "16" Then
            lb16.Text = "knapen"
            audio.URL = "C:\Cyrono-cd\Geluiden\knapen.mp3"
        ElseIf lbTel3.Text = "17" Then
            lb17.Text = "manden"
            audio.URL = "C:\Cyrono-cd\Geluiden\manden.mp3"
        ElseIf lbTel3.Text = "18" Then
            lb18.Text = "vlaggen"
            audio.URL = "C:\Cyrono-cd\Geluiden\vlaggen.mp3"
        ElseIf lbTel3.Text = "19" Then
            lb19.Text = "paaltje"
            audio.URL = "C:\Cyrono-cd\Geluiden\paaltje.mp3"
        ElseIf lbTel3.Text = "20" Then
            lb20.Text = "draden"
            audio.URL = "C:\Cyrono-cd\Geluiden\draden.mp3"

        End If

        ' Exercise 5 follows the same scheme again. As the last of the three reveal blocks, its
        ' audio.URL wins whenever more than one of lbTel1, lbTel3 and lbTel5 is in range.
        If lbTel5.Text = "2" Then
            lb2.Text = "mossel"
            audio.URL = "C:\Cyrono-cd\Geluiden\mossel.mp3"
        ElseIf lbTel5.Text = "3" Then
            lb3.Text = "verkoop"
            audio.URL = "C:\Cyrono-cd\Geluiden\verkoop.mp3"
        ElseIf lbTel5.Text = "4" Then
            lb4.Text = "bossen"
            audio.URL = "C:\Cyrono-cd\Geluiden\bossen.mp3"
        ElseIf lbTel5.Text = "5" Then
            lb5.Text = "voordeur"
            audio.URL = "C:\Cyrono-cd\Geluiden\voordeur.mp3"
        ElseIf lbTel5.Text = "6" Then
            lb6.Text = "mollen"
            audio.URL = "C:\Cyrono-cd\Geluiden\mollen.mp3"
        ElseIf lbTel5.Text = "7" Then
            lb7.Text = "koppen"
            audio.URL = "C:\Cyrono-cd\Geluiden\koppen.mp3"
        ElseIf lbTel5.Text = "8" Then
            lb8.Text = "molen"
            audio.URL = "C:\Cyrono-cd\Geluiden\molen.mp3"
        ElseIf lbTel5.Text = "9" Then
            lb9.Text = "boter"
            audio.URL = "C:\Cyrono-cd\Geluiden\boter.mp3"
        ElseIf lbTel5.Text = "10" Then
            lb10.Text = "loper"
            audio.URL = "C:\Cyrono-cd\Geluiden\loper.mp3"
        ElseIf lbTel5.Text = "11" Then
            lb11.Text = "boompjes"
            audio.URL = "C:\Cyrono-cd\Geluiden\boompjes.mp3"

        ElseIf lbTel5.Text = "12" Then
            lb12.Text = "horen"
            audio.URL = "C:\Cyrono-cd\Geluiden\horen.mp3"
        ElseIf lbTel5.Text = "13" Then
            lb13.Text = "foppen"
            audio.URL = "C:\Cyrono-cd\Geluiden\foppen.mp3"
        ElseIf lbTel5.Text = "14" Then
            lb14.Text = "gewoon"
            audio.URL = "C:\Cyrono-cd\Geluiden\gewoon.mp3"
        ElseIf lbTel5.Text = "15" Then
            lb15.Text = "boze"
            audio.URL = "C:\Cyrono-cd\Geluiden\boze.mp3"

        ElseIf lbTel5.Text = "16" Then
            lb16.Text = "beton"
            audio.URL = "C:\Cyrono-cd\Geluiden\beton.mp3"
        ElseIf lbTel5.Text = "17" Then
            lb17.Text = "bommen"
            audio.URL = "C:\Cyrono-cd\Geluiden\bommen.mp3"
        ElseIf lbTel5.Text = "18" Then
            lb18.Text = "schooltje"
            audio.URL = "C:\Cyrono-cd\Geluiden\schooltje.mp3"
        ElseIf lbTel5.Text = "19" Then
            lb19.Text = "bomen"
            audio.URL = "C:\Cyrono-cd\Geluiden\bomen.mp3"
        ElseIf lbTel5.Text = "20" Then
            lb20.Text = "rover"
            audio.URL = "C:\Cyrono-cd\Geluiden\rover.mp3"
        End If

        ' Exercise 7: each counter value from 2 to 20 selects a sentence clip named after the
        ' value plus "a". It also loads three spellings of one word: woord1 with a doubled vowel,
        ' woord2 with a single vowel and woord3 with a doubled consonant. For example, "9" gives
        ' 9a.mp3 with toonen., tonen. and tonnen.
        If lbTel7.Text = "2" Then
            ' The choice texts carry the sentence's closing punctuation (". ", " !" or " ?"), so
            ' they differ from the bare words used in other exercises.
            audio.URL = "C:\Cyrono-cd\Geluiden\2a.mp3"
            woord1.Text = "kraamen."
            woord2.Text = "kramen."
            woord3.Text = "krammen."
        ElseIf lbTel7.Text = "3" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\3a.mp3"
            woord1.Text = "reeken !"
            woord2.Text = "reken !"
            woord3.Text = "rekken !"
        ElseIf lbTel7.Text = "4" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\4a.mp3"
            woord1.Text = "weeten."
            woord2.Text = "weten."
            woord3.Text = "wetten."
        ElseIf lbTel7.Text = "5" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\5a.mp3"
            woord1.Text = "boomen."
            woord2.Text = "bomen."
            woord3.Text = "bommen."
        ElseIf lbTel7.Text = "6" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\6a.mp3"
            woord1.Text = "kweelen ?"
            woord2.Text = "kwelen ?"
            woord3.Text = "kwellen ?"

        ElseIf lbTel7.Text = "7" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\7a.mp3"
            woord1.Text = "rooken."
            woord2.Text = "roken."
            woord3.Text = "rokken."
        ElseIf lbTel7.Text = "8" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\8a.mp3"
            woord1.Text = "reeden."
            woord2.Text = "reden."
            woord3.Text = "redden."
        ElseIf lbTel7.Text = "9" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\9a.mp3"
            woord1.Text = "toonen."
            woord2.Text = "tonen."
            woord3.Text = "tonnen."
        ElseIf lbTel7.Text = "10" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\10a.mp3"
            woord1.Text = "reeken."
            woord2.Text = "reken."
            woord3.Text = "rekken."
        ElseIf lbTel7.Text = "11" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\11a.mp3"
            woord1.Text = "boomen."
            woord2.Text = "bomen."
            woord3.Text = "bommen."

        ElseIf lbTel7.Text = "12" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\12a.mp3"
            woord1.Text = "rooken."
            woord2.Text = "roken."
            woord3.Text = "rokken."
        ElseIf lbTel7.Text = "13" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\13a.mp3"
            woord1.Text = "kweelen."
            woord2.Text = "kwelen."
            woord3.Text = "kwellen."
        ElseIf lbTel7.Text = "14" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\14a.mp3"
            woord1.Text = "reeden."
            woord2.Text = "reden."
            woord3.Text = "redden."
        ElseIf lbTel7.Text = "15" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\15a.mp3"
            woord1.Text = "zeegen ?"
            woord2.Text = "zegen ?"
            woord3.Text = "zeggen ?"
        ElseIf lbTel7.Text = "16" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\16a.mp3"
            woord1.Text = "doopen."
            woord2.Text = "dopen."
            woord3.Text = "doppen."
        ElseIf lbTel7.Text = "17" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\17a.mp3"
            woord1.Text = "zoonen."
            woord2.Text = "zonen."
            woord3.Text = "zonnen."
        ElseIf lbTel7.Text = "18" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\18a.mp3"
            woord1.Text = "zeegen."
            woord2.Text = "zegen."
            woord3.Text = "zeggen."
        ElseIf lbTel7.Text = "19" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\19a.mp3"
            woord1.Text = "toonen."
            woord2.Text = "tonen."
            woord3.Text = "tonnen."
        ElseIf lbTel7.Text = "20" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\20a.mp3"
            woord1.Text = "zoonen."
            woord2.Text = "zonen."
            woord3.Text = "zonnen."
        ElseIf lbTel7.Text = "21" Then
            ' At "21" the three choices are blanked and audio.URL keeps whatever an earlier block
            ' in this pass set. "21" is also the value the end check below looks for.
            woord1.Text = ""
            woord2.Text = ""
            woord3.Text = ""
        End If

        ' Exercise 8 only acts on odd counter values from 3 to 19, nine sentences in all. The clip
        ' number is (value + 1) / 2, and the textboxes reset are tb{value}e and tb{value + 1}e.
        ' For example, "7" plays 4.mp3, offers k and kk, and clears tb7e and tb8e. Even values and
        ' "21" leave everything unchanged here.
        If lbTel8.Text = "3" Then

            audio.URL = "C:\Cyrono-cd\Geluiden\2.mp3"
            ' woord1a always gets the single consonant and woord2a the doubled one.
            woord1a.Text = "m"
            woord2a.Text = "mm"
            ' Each box of the pair is emptied and given the PaleGoldenrod background, so no
            ' earlier text or colour remains in it.
            tb3e.Text = ""
            tb3e.BackColor = Color.PaleGoldenrod
            tb4e.Text = ""
            tb4e.BackColor = Color.PaleGoldenrod

        ElseIf lbTel8.Text = "5" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\3.mp3"
            woord1a.Text = "r"
            woord2a.Text = "rr"
            tb5e.Text = ""
            tb5e.BackColor = Color.PaleGoldenrod
            tb6e.Text = ""
            tb6e.BackColor = Color.PaleGoldenrod

        ElseIf lbTel8.Text = "7" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\4.mp3"
            woord1a.Text = "k"
            woord2a.Text = "kk"
            tb7e.Text = ""
            tb7e.BackColor = Color.PaleGoldenrod
            tb8e.Text = ""
            tb8e.BackColor = Color.PaleGoldenrod

        ElseIf lbTel8.Text = "9" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\5.mp3"
            woord1a.Text = "s"
            woord2a.Text = "ss"
            tb9e.Text = ""
            tb9e.BackColor = Color.PaleGoldenrod
            tb10e.Text = ""
            tb10e.BackColor = Color.PaleGoldenrod

        ElseIf lbTel8.Text = "11" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\6.mp3"
            woord1a.Text = "n"
            woord2a.Text = "nn"
            tb11e.Text = ""
            tb11e.BackColor = Color.PaleGoldenrod
            tb12e.Text = ""
            tb12e.BackColor = Color.PaleGoldenrod

        ElseIf lbTel8.Text = "13" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\7.mp3"
            woord1a.Text = "g"
            woord2a.Text = "gg"
            tb13e.Text = ""
            tb13e.BackColor = Color.PaleGoldenrod
            tb14e.Text = ""
            tb14e.BackColor = Color.PaleGoldenrod

        ElseIf lbTel8.Text = "15" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\8.mp3"
            woord1a.Text = "b"
            woord2a.Text = "bb"
            tb15e.Text = ""
            tb15e.BackColor = Color.PaleGoldenrod
            tb16e.Text = ""
            tb16e.BackColor = Color.PaleGoldenrod

        ElseIf lbTel8.Text = "17" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\9.mp3"
            woord1a.Text = "d"
            woord2a.Text = "dd"
            tb17e.Text = ""
            tb17e.BackColor = Color.PaleGoldenrod
            tb18e.Text = ""
            tb18e.BackColor = Color.PaleGoldenrod

        ElseIf lbTel8.Text = "19" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\10.mp3"
            woord1a.Text = "f"
            woord2a.Text = "ff"
            tb19e.Text = ""
            tb19e.BackColor = Color.PaleGoldenrod
            tb20e.Text = ""
            tb20e.BackColor = Color.PaleGoldenrod
        End If

        ' Exercise 2 moves to its second phase once Goed equals 10 while lbTel2 still reads "1".
        ' Because And binds tighter than nothing else here, both conditions must hold.
        If Goed = "10" And lbTel2.Text = "1" Then
            ' Setting lbTel2 to "2" first keeps this block from running again on later ticks. The
            ' exercise only ends when lbTel2 reads "3" in the end checks below.
            lbTel2.Text = "2"
            ' Feedback is hidden again here because this block can run in the same pass as the
            ' threshold clean-up above.
            goed1.Visible = False
            goed2.Visible = False
            raad1.Visible = False
            raad2.Visible = False
            ' The prompt asks for 10 words, then all 20 labels lb1x to lb20x are filled with this
            ' exercise's list.
            raad0.Text = tbNaam.Text + ", klik op 10 woorden met een korte klinker."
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
            ' Background and text colours are reset on all 20 labels, replacing any colour set
            ' earlier, so every word starts out looking the same.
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
        End If

        ' Exercise 4 switches at Goed = 13, guarded by its own counter lbTel4. Exercise 6 below
        ' shares the same threshold, so the counter that still reads "1" decides which list is
        ' loaded.
        If Goed = "13" And lbTel4.Text = "1" Then
            ' Moving lbTel4 to "2" before anything else makes this a one-time switch, just as for
            ' exercise 2.
            lbTel4.Text = "2"
            goed1.Visible = False
            goed2.Visible = False
            raad1.Visible = False
            raad2.Visible = False
            ' This prompt asks for 7 words instead of the 10 asked in exercise 2.
            raad0.Text = tbNaam.Text + ", klik op 7 woorden met een korte klinker a."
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
        End If

        ' Exercise 6 repeats the exercise 4 switch with its own list, guarded by lbTel6 so it
        ' fires once at Goed = 13.
        If Goed = "13" And lbTel6.Text = "1" Then
            lbTel6.Text = "2"
            goed1.Visible = False
            goed2.Visible = False
            raad1.Visible = False
            raad2.Visible = False
            raad0.Text = tbNaam.Text + ", klik op 7 woorden met een korte klinker o."
            ' The list mixes single and doubled o spellings. Only the prompt gives the count of 7
            ' words to pick.
            lb1x.Text = "beloof"
            lb2x.Text = "mossel"
            lb3x.Text = "verkoop"
            lb4x.Text = "bossen"
            lb5x.Text = "voordeur"
            lb6x.Text = "mollen"
            lb7x.Text = "koppen"
            lb8x.Text = "molen"
            lb9x.Text = "boter"
            lb10x.Text = "lopen"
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
        End If

        ' End of any exercise: counters 1, 3, 5, 7 and 8 finish at "21", and counters 2, 4 and 6
        ' at "3". Reaching an end value hides the four exercise panels and shows evaluatiepanel,
        ' whatever the value of Totaal.
        If lbTel1.Text = "21" Or lbTel2.Text = "3" Or lbTel3.Text = "21" Or lbTel4.Text = "3" Or lbTel5.Text = "21" Or lbTel6.Text = "3" Or lbTel7.Text = "21" Or lbTel8.Text = "21" Then
            Panel1.Visible = False
            Panel2.Visible = False
            Panel3.Visible = False
            Panel4.Visible = False
            evaluatiepanel.Visible = True
        End If
        'voldoende'
        If lbTel1.Text = "21" And Totaal = "20" And op >= "23" Or lbTel2.Text = "3" And Totaal = "20" And op >= "23" Or lbTel3.Text = "21" And Totaal = "20" And op >= "23" Or lbTel4.Text = "3" And Totaal = "20" And op >= "23" Or lbTel5.Text = "21" And Totaal = "20" And op >= "23" Or lbTel6.Text = "3" And Totaal = "20" And op >= "23" Or lbTel7.Text = "21" And Totaal = "20" And op >= "23" Or lbTel8.Text = "21" And Totaal = "20" And op >= "23" Then
            ' Each Or term here is (end value And Totaal = "20" And op at or above "23"), because
            ' And binds tighter than Or. Only in that case does voldoende read "-".
            voldoende.Text = "-"
            evaluatiepanel.Visible = True
            ' audio1 is used instead of audio, so the exercise clip chosen above stays set while
            ' this sound is assigned.
            audio1.URL = "C:\Cyrono-cd\Geluiden\Media\logoff.wav"
        ElseIf lbTel1.Text = "21" Or lbTel2.Text = "3" Or lbTel3.Text = "21" Or lbTel4.Text = "3" Or lbTel5.Text = "21" Or lbTel6.Text = "3" Or lbTel7.Text = "21" Or lbTel8.Text = "21" Then
            ' Any other finished exercise gets "+" and Clap.wav. This case does not test Totaal,
            ' so a finish with Totaal other than "20" also ends up with "+".
            voldoende.Text = "+"
            audio1.URL = "C:\Cyrono-cd\Geluiden\Media\Clap.wav"
        End If

        ' The result is only stored when Totaal is "20", and the ElseIf chain stores at most one
        ' exercise per pass. Each call passes voldoende.Text, so this block must stay after the
        ' one that writes it.
        If lbTel1.Text = "21" And Totaal = "20" Then
            ' The first argument names the exercise, numbered 1 to 8 to match lbTel1 to lbTel8,
            ' followed by tbFam, tbNaam and the Goed and Fout values as they stand.
            resultaat_invoegen("1-ENKEL-DUBBEL-1 -- Korte of lange klinker horen en klikken.", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text)
        ElseIf lbTel2.Text = "3" And Totaal = "20" Then
            resultaat_invoegen("2-ENKEL-DUBBEL-1 -- Woorden met lange / korte klinker aanklikken.", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text)
        ElseIf lbTel3.Text = "21" And Totaal = "20" Then
            resultaat_invoegen("3-ENKEL-DUBBEL-1 -- Woorden met aa en a (lang of kort) aanklikken.", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text)
        ElseIf lbTel4.Text = "3" And Totaal = "20" Then
            resultaat_invoegen("4-ENKEL-DUBBEL-1 -- Woorden met lange / korte a aanklikken.", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text)
        ElseIf lbTel5.Text = "21" And Totaal = "20" Then
            resultaat_invoegen("5-ENKEL-DUBBEL-1 -- Woorden met oo en o (lang of kort) aanklikken.", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text)
        ElseIf lbTel6.Text = "3" And Totaal = "20" Then
            resultaat_invoegen("6-ENKEL-DUBBEL-1 -- Woorden met lange / korte o aanklikken.", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text)
        ElseIf lbTel7.Text = "21" And Totaal = "20" Then
            resultaat_invoegen("7-ENKEL-DUBBEL-1 -- Passende woorden aanklikken voor zinnen.", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text)
        ElseIf lbTel8.Text = "21" And Totaal = "20" Then
            resultaat_invoegen("8-ENKEL-DUBBEL-1 -- Enkele of dubbele medeklinkers aanklikken in zinnen.", tbFam.Text, tbNaam.Text, Goed, Fout, voldoende.Text)
        End If

        ' Closing feedback, again only when Totaal is "20": op equal to "20" shows picBlij, "21"
        ' or "22" show picFier, and "23" or above shows picSip. lbEv3 names the next menu number,
        ' except in the picSip case, which names the current exercise again. For example, exercise
        ' 3 finishing with op "22" points to number 4, while with op "23" it points back to number
        ' 3.
        If lbTel1.Text = "21" And Totaal = "20" And op = "20" Then
            ' Only the chosen picture is made visible. The other pictures are left as they were.
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 2."
        ElseIf lbTel1.Text = "21" And Totaal = "20" And op = "21" Then
            ' "21" and "22" share picFier and differ only in the lbEv1 text.
            picFier.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 2."
        ElseIf lbTel1.Text = "21" And Totaal = "20" And op = "22" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 2."
        ElseIf lbTel1.Text = "21" And Totaal = "20" And op >= "23" Then
            ' The picSip case uses the same threshold ("23") as the "-" result above, so the
            ' picture and the stored result always agree.
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 1."


        ElseIf lbTel2.Text = "3" And Totaal = "20" And op = "20" Then
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf lbTel2.Text = "3" And Totaal = "20" And op = "21" Then
            picFier.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf lbTel2.Text = "3" And Totaal = "20" And op = "22" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 3."
        ElseIf lbTel2.Text = "3" And Totaal = "20" And op >= "23" Then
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

        ElseIf lbTel4.Text = "3" And Totaal = "20" And op = "20" Then
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 5."
        ElseIf lbTel4.Text = "3" And Totaal = "20" And op = "21" Then
            picFier.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 5."
        ElseIf lbTel4.Text = "3" And Totaal = "20" And op = "22" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 5."
        ElseIf lbTel4.Text = "3" And Totaal = "20" And op >= "23" Then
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

        ElseIf lbTel6.Text = "3" And Totaal = "20" And op = "20" Then
            picBlij.Visible = True
            lbEv1.Text = "Alles   juist ! Bravo,"
            lbEv3.Text = "Kies nu in het menu  nummer 7."
        ElseIf lbTel6.Text = "3" And Totaal = "20" And op = "21" Then
            picFier.Visible = True
            lbEv1.Text = "Maar één fout ! Flink zo,"
            lbEv3.Text = "Kies nu in het menu  nummer 7."
        ElseIf lbTel6.Text = "3" And Totaal = "20" And op = "22" Then
            picFier.Visible = True
            lbEv1.Text = "Twee fouten ! Toch goed gewerkt,"
            lbEv3.Text = "Kies nu in het menu  nummer 7."
        ElseIf lbTel6.Text = "3" And Totaal = "20" And op >= "23" Then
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
            ' Exercise 8 is the last one, so on success lbEv3 names no further menu number.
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
            ' Only the picSip case for exercise 8 points back to a menu number, sending the user
            ' to number 8 again.
            picSip.Visible = True
            lbEv1.Text = "Te veel fouten ! Goed nadenken,"
            lbEv3.Text = "Kies nu in het menu opnieuw  nummer 8."

        End If
    End Sub
End Class
