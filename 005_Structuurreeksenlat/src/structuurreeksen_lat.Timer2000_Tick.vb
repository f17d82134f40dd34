' After a pause timed by Timer2000, one tick handler clears the answer feedback, writes the next
' instruction into raad0, shows the next word in woord and loads its recording into audio. Its
' input is the exact text of ten counter labels, lbTel1 to lbTel10, plus the name in tbNaam. It
' keeps no state of its own and changes only the timer and controls on the form. Control runs
' through one four-way feedback branch, then five unchained word blocks, then five unchained
' recording blocks, so later counters override earlier ones.
Imports System.Data.SqlServerCe


Partial Public Class structuurreeksen_lat
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs each time Timer2000 fires. It replaces the answer feedback with the next prompt. It
    ''' then sets the word shown in woord, and the recording in audio when one of the lbTel6 to
    ''' lbTel10 counters selects one. The word and recording are updated even when neither goed1 nor
    ''' goed2 is visible; in that case the prompt and visibility are left as they were.
    ''' </summary>
    Private Sub Timer2000_Tick(sender As System.Object, e As System.EventArgs) Handles Timer2000.Tick
        ' Disabled first so the pause acts as a one-shot delay. Whatever starts the next pause
        ' must set Enabled to True again, or this handler will not run a second time.
        Timer2000.Enabled = False

        ' And binds tighter than Or, so this reads as: goed1 is visible and at least one of lbTel6
        ' to lbTel10 is not "0". Not applies to the whole comparison, not to the label. This is an
        ' exact string compare, so an empty label also counts as "not 0" and selects this branch.
        ' This branch must stay above the plain goed1 branch below, which would otherwise catch
        ' every case where goed1 is visible.
        If goed1.Visible = True And Not Me.lbTel6.Text = "0" Or goed1.Visible = True And Not Me.lbTel7.Text = "0" Or goed1.Visible = True And Not Me.lbTel8.Text = "0" Or goed1.Visible = True And Not Me.lbTel9.Text = "0" Or goed1.Visible = True And Not Me.lbTel10.Text = "0" Then
            ' goed1 and raad1 are always hidden together, just as goed2 and raad2 are in the
            ' branches below.
            goed1.Visible = False
            ' goed2 and raad2 are not touched in this branch. If both answer slots were visible,
            ' only the first is cleared on this tick and the second stays on screen.
            raad1.Visible = False
            ' The player is shown only in branches where one of lbTel6 to lbTel10 is not "0",
            ' because only those counters choose a recording further down. A value such as "1" or
            ' "10" passes this test but matches no recording, so the player is shown with the URL
            ' it already held.
            audio.Visible = True
            ' The hyphens split the words into syllables for the child to read. If tbNaam is
            ' empty, the prompt starts with a bare comma.
            raad0.Text = tbNaam.Text + ", klik  op  de  wit-te  drie-hoek."
        ElseIf goed2.Visible = True And Not Me.lbTel6.Text = "0" Or goed2.Visible = True And Not Me.lbTel7.Text = "0" Or goed2.Visible = True And Not Me.lbTel8.Text = "0" Or goed2.Visible = True And Not Me.lbTel9.Text = "0" Or goed2.Visible = True And Not Me.lbTel10.Text = "0" Then
            ' Reached only when goed1 is hidden. If goed1 and goed2 are both visible, the goed1
            ' branches win and goed2 stays on screen.
            goed2.Visible = False
            ' This branch runs only when goed1 is hidden, so raad1 keeps whatever state it already
            ' had. Only the second answer slot is cleared here.
            raad2.Visible = False
            ' Example: goed2 is visible, goed1 is hidden and lbTel8 = "15". The first test fails
            ' on goed1 and this one passes on lbTel8, so the player is shown. If no later counter
            ' matches, the word becomes "n a t" and the lbTel8 recording block loads nat.mp3.
            audio.Visible = True
            ' Same prompt as the goed1 case above; keep both texts in step when changing either
            ' one.
            raad0.Text = tbNaam.Text + ", klik  op  de  wit-te  drie-hoek."
        ElseIf goed1.Visible = True Then ' en goed1 staat open, dan: 
            ' Example: goed1 is visible, lbTel6 to lbTel10 all read "0", lbTel1 = "3" and lbTel2
            ' to lbTel5 hold no recognised code. Every term of the first two tests fails, so this
            ' branch clears the slot and asks for the first letter. The word block then sets "g a
            ' l" and audio.URL is left alone.
            goed1.Visible = False ' dan gaat de open letter achteraan het goed-woord uit
            ' No recording block matches "0", so when this branch runs audio.URL also keeps its
            ' earlier file. A player made visible on an earlier tick stays visible with that old
            ' recording.
            raad1.Visible = False
            ' Reached only when every one of lbTel6 to lbTel10 reads exactly "0". No recording is
            ' offered, and audio.Visible is not touched here.
            raad0.Text = "be-kijk het woord goed en klik dan op de juis-te be-gin-let-ter, " + tbNaam.Text + " !" '' heeft geen raadbeluistering nodig bij tekst ''
        ElseIf goed2.Visible = True Then ' en goed2 staat open, dan: 
            ' Reached only when goed1 is hidden, goed2 is visible and each of lbTel6 to lbTel10
            ' reads exactly "0". It mirrors the plain goed1 case above.
            goed2.Visible = False ' dan gaat de open letter achteraan het goed-woord uit
            ' When goed1 and goed2 are both visible and every counter is "0", only the goed1
            ' branch above runs. This one is skipped, and the second slot stays up until a later
            ' tick finds goed1 hidden.
            raad2.Visible = False
            ' Same text as the goed1 case above; keep both in step.
            raad0.Text = "be-kijk het woord goed en klik dan op de juis-te be-gin-let-ter, " + tbNaam.Text + " !" '' heeft geen raadbeluistering nodig bij tekst ''
        End If

        ' Five separate If blocks follow, one per counter pair: lbTel1/lbTel6, lbTel2/lbTel7,
        ' lbTel3/lbTel8, lbTel4/lbTel9 and lbTel5/lbTel10. They are not chained, so when several
        ' pairs hold a matching value, the last matching block decides woord.Text. Each block
        ' recognises 42 values: 2 to 8, 12 to 18, 22 to 28, 32 to 38, 42 to 48 and 52 to 58.
        ' Values ending in 0, 1 or 9, padded text such as "02", and any other text match nothing
        ' and leave woord.Text unchanged. Within one block the order of the ElseIf list decides,
        ' not which label holds the value. For example, with lbTel1 = "5" and lbTel6 = "3", the
        ' "3" test comes first, so the word is "g a l".
        If Me.lbTel1.Text = "2" Or Me.lbTel6.Text = "2" Then
            ' The letters are separated by single spaces so woord shows the word letter by letter.
            ' Each value here names the same word as the recording for that value in the lbTel6
            ' block below; for example, "2" gives "d a l" here and dal.mp3 there. Change both
            ' places together.
            Me.woord.Text = "d a l"
        ElseIf Me.lbTel1.Text = "3" Or Me.lbTel6.Text = "3" Then
            ' Tested only after "2" has failed in both labels. With lbTel1 = "2" and lbTel6 = "3",
            ' the "2" test wins and this entry is never reached, so the word is "d a l" even
            ' though lbTel6 holds "3".
            Me.woord.Text = "g a l"
        ElseIf Me.lbTel1.Text = "4" Or Me.lbTel6.Text = "4" Then
            ' Codes 2 to 8 in this block all give words ending in "a l". Within that group the
            ' words differ only in their first letter, which is the letter the prompt asks the
            ' player to pick.
            Me.woord.Text = "l a l"
        ElseIf Me.lbTel1.Text = "5" Or Me.lbTel6.Text = "5" Then
            ' With lbTel1 = "5" and lbTel6 to lbTel10 all "0", this sets "m a l". No recording
            ' block is reached, so the audio control keeps whatever file an earlier tick loaded.
            Me.woord.Text = "m a l"
        ElseIf Me.lbTel1.Text = "6" Or Me.lbTel6.Text = "6" Then
            Me.woord.Text = "t a l"
        ElseIf Me.lbTel1.Text = "7" Or Me.lbTel6.Text = "7" Then
            Me.woord.Text = "v a l"
        ElseIf Me.lbTel1.Text = "8" Or Me.lbTel6.Text = "8" Then
            Me.woord.Text = "z a l"
        ElseIf Me.lbTel1.Text = "12" Or Me.lbTel6.Text = "12" Then
            ' The teens start a new group: 12 to 18 give seven words ending in "a m". No block has
            ' an entry for 10, 11 or 19. Such a value leaves woord.Text as it was unless another
            ' counter matches in a later block.
            Me.woord.Text = "d a m"
        ElseIf Me.lbTel1.Text = "13" Or Me.lbTel6.Text = "13" Then
            Me.woord.Text = "h a m"
        ElseIf Me.lbTel1.Text = "14" Or Me.lbTel6.Text = "14" Then
            Me.woord.Text = "l a m"
        ElseIf Me.lbTel1.Text = "15" Or Me.lbTel6.Text = "15" Then
            Me.woord.Text = "k a m"
        ElseIf Me.lbTel1.Text = "16" Or Me.lbTel6.Text = "16" Then
            Me.woord.Text = "n a m"
        ElseIf Me.lbTel1.Text = "17" Or Me.lbTel6.Text = "17" Then
            Me.woord.Text = "r a m"
        ElseIf Me.lbTel1.Text = "18" Or Me.lbTel6.Text = "18" Then
            Me.woord.Text = "t a m"
        ElseIf Me.lbTel1.Text = "22" Or Me.lbTel6.Text = "22" Then
            ' Codes 22 to 28 give words ending in "e k". With lbTel6 = "25" and every other
            ' counter "0", the word is "n e k" and the lbTel6 recording block loads nek.mp3, so
            ' word and sound agree.
            Me.woord.Text = "l e k"
        ElseIf Me.lbTel1.Text = "23" Or Me.lbTel6.Text = "23" Then
            Me.woord.Text = "g e k"
        ElseIf Me.lbTel1.Text = "24" Or Me.lbTel6.Text = "24" Then
            Me.woord.Text = "w e k"
        ElseIf Me.lbTel1.Text = "25" Or Me.lbTel6.Text = "25" Then
            Me.woord.Text = "n e k"
        ElseIf Me.lbTel1.Text = "26" Or Me.lbTel6.Text = "26" Then
            Me.woord.Text = "p e k"
        ElseIf Me.lbTel1.Text = "27" Or Me.lbTel6.Text = "27" Then
            Me.woord.Text = "d e k"
        ElseIf Me.lbTel1.Text = "28" Or Me.lbTel6.Text = "28" Then
            Me.woord.Text = "h e k"
        ElseIf Me.lbTel1.Text = "32" Or Me.lbTel6.Text = "32" Then
            ' Codes 32 to 38 give words ending in "e l". Example: with lbTel1 = "37" and lbTel7 =
            ' "2", this block first sets "t e l". The lbTel2/lbTel7 block then replaces it with "l
            ' o k", and the recording ends as lok.mp3.
            Me.woord.Text = "l e l"
        ElseIf Me.lbTel1.Text = "33" Or Me.lbTel6.Text = "33" Then
            Me.woord.Text = "f e l"
        ElseIf Me.lbTel1.Text = "34" Or Me.lbTel6.Text = "34" Then
            Me.woord.Text = "w e l"
        ElseIf Me.lbTel1.Text = "35" Or Me.lbTel6.Text = "35" Then
            Me.woord.Text = "v e l"
        ElseIf Me.lbTel1.Text = "36" Or Me.lbTel6.Text = "36" Then
            Me.woord.Text = "p e l"
        ElseIf Me.lbTel1.Text = "37" Or Me.lbTel6.Text = "37" Then
            Me.woord.Text = "t e l"
        ElseIf Me.lbTel1.Text = "38" Or Me.lbTel6.Text = "38" Then
            Me.woord.Text = "h e l"
        ElseIf Me.lbTel1.Text = "42" Or Me.lbTel6.Text = "42" Then
            ' Codes 42 to 48 give seven words ending in "i l", one per units digit from 2 to 8, in
            ' the same order as the files in the lbTel6 recording block.
            Me.woord.Text = "t i l"
        ElseIf Me.lbTel1.Text = "43" Or Me.lbTel6.Text = "43" Then
            Me.woord.Text = "v i l"
        ElseIf Me.lbTel1.Text = "44" Or Me.lbTel6.Text = "44" Then
            Me.woord.Text = "r i l"
        ElseIf Me.lbTel1.Text = "45" Or Me.lbTel6.Text = "45" Then
            Me.woord.Text = "d i l"
        ElseIf Me.lbTel1.Text = "46" Or Me.lbTel6.Text = "46" Then
            Me.woord.Text = "p i l"
        ElseIf Me.lbTel1.Text = "47" Or Me.lbTel6.Text = "47" Then
            Me.woord.Text = "w i l"
        ElseIf Me.lbTel1.Text = "48" Or Me.lbTel6.Text = "48" Then
            Me.woord.Text = "g i l"
        ElseIf Me.lbTel1.Text = "52" Or Me.lbTel6.Text = "52" Then
            ' Codes 52 to 58 give words ending in "i s". 58 is the highest code any block
            ' recognises, so "59", "60" or larger values fall through all five word blocks.
            Me.woord.Text = "l i s"
        ElseIf Me.lbTel1.Text = "53" Or Me.lbTel6.Text = "53" Then
            Me.woord.Text = "v i s"
        ElseIf Me.lbTel1.Text = "54" Or Me.lbTel6.Text = "54" Then
            Me.woord.Text = "s i s"
        ElseIf Me.lbTel1.Text = "55" Or Me.lbTel6.Text = "55" Then
            Me.woord.Text = "d i s"
        ElseIf Me.lbTel1.Text = "56" Or Me.lbTel6.Text = "56" Then
            Me.woord.Text = "m i s"
        ElseIf Me.lbTel1.Text = "57" Or Me.lbTel6.Text = "57" Then
            Me.woord.Text = "w i s"
        ElseIf Me.lbTel1.Text = "58" Or Me.lbTel6.Text = "58" Then
            Me.woord.Text = "n i s"
        End If

        ' Replaces any word set by the lbTel1/lbTel6 block when lbTel2 or lbTel7 matches.
        If Me.lbTel2.Text = "2" Or Me.lbTel7.Text = "2" Then
            ' In this block the groups end in "o k", "o l", "u s", "e n", "o n" and "o t", for
            ' codes 2 to 8, 12 to 18, 22 to 28, 32 to 38, 42 to 48 and 52 to 58.
            Me.woord.Text = "l o k"
        ElseIf Me.lbTel2.Text = "3" Or Me.lbTel7.Text = "3" Then
            Me.woord.Text = "f o k"
        ElseIf Me.lbTel2.Text = "4" Or Me.lbTel7.Text = "4" Then
            Me.woord.Text = "g o k"
        ElseIf Me.lbTel2.Text = "5" Or Me.lbTel7.Text = "5" Then
            Me.woord.Text = "d o k"
        ElseIf Me.lbTel2.Text = "6" Or Me.lbTel7.Text = "6" Then
            Me.woord.Text = "w o k"
        ElseIf Me.lbTel2.Text = "7" Or Me.lbTel7.Text = "7" Then
            Me.woord.Text = "h o k"
        ElseIf Me.lbTel2.Text = "8" Or Me.lbTel7.Text = "8" Then
            Me.woord.Text = "k o k"
        ElseIf Me.lbTel2.Text = "12" Or Me.lbTel7.Text = "12" Then
            ' With lbTel2 = "12" and the other counters unmatched, the word is "r o l". No
            ' recording changes, because the recording blocks test lbTel7 and never lbTel2.
            Me.woord.Text = "r o l"
        ElseIf Me.lbTel2.Text = "13" Or Me.lbTel7.Text = "13" Then
            Me.woord.Text = "d o l"
        ElseIf Me.lbTel2.Text = "14" Or Me.lbTel7.Text = "14" Then
            Me.woord.Text = "h o l"
        ElseIf Me.lbTel2.Text = "15" Or Me.lbTel7.Text = "15" Then
            Me.woord.Text = "l o l"
        ElseIf Me.lbTel2.Text = "16" Or Me.lbTel7.Text = "16" Then
            Me.woord.Text = "w o l"
        ElseIf Me.lbTel2.Text = "17" Or Me.lbTel7.Text = "17" Then
            Me.woord.Text = "v o l"
        ElseIf Me.lbTel2.Text = "18" Or Me.lbTel7.Text = "18" Then
            Me.woord.Text = "m o l"
        ElseIf Me.lbTel2.Text = "22" Or Me.lbTel7.Text = "22" Then
            ' lbTel7 = "22" gives "b u s" here and bus.mp3 in the lbTel7 recording block. Both
            ' lists run in the same code order, so a new entry has to be added at the same place
            ' in both.
            Me.woord.Text = "b u s"
        ElseIf Me.lbTel2.Text = "23" Or Me.lbTel7.Text = "23" Then
            Me.woord.Text = "l u s"
        ElseIf Me.lbTel2.Text = "24" Or Me.lbTel7.Text = "24" Then
            Me.woord.Text = "k u s"
        ElseIf Me.lbTel2.Text = "25" Or Me.lbTel7.Text = "25" Then
            Me.woord.Text = "r u s"
        ElseIf Me.lbTel2.Text = "26" Or Me.lbTel7.Text = "26" Then
            Me.woord.Text = "s u s"
        ElseIf Me.lbTel2.Text = "27" Or Me.lbTel7.Text = "27" Then
            Me.woord.Text = "m u s"
        ElseIf Me.lbTel2.Text = "28" Or Me.lbTel7.Text = "28" Then
            Me.woord.Text = "z u s"
        ElseIf Me.lbTel2.Text = "32" Or Me.lbTel7.Text = "32" Then
            Me.woord.Text = "d e n"
        ElseIf Me.lbTel2.Text = "33" Or Me.lbTel7.Text = "33" Then
            Me.woord.Text = "r e n"
        ElseIf Me.lbTel2.Text = "34" Or Me.lbTel7.Text = "34" Then
            Me.woord.Text = "w e n"
        ElseIf Me.lbTel2.Text = "35" Or Me.lbTel7.Text = "35" Then
            Me.woord.Text = "v e n"
        ElseIf Me.lbTel2.Text = "36" Or Me.lbTel7.Text = "36" Then
            Me.woord.Text = "p e n"
        ElseIf Me.lbTel2.Text = "37" Or Me.lbTel7.Text = "37" Then
            Me.woord.Text = "m e n"
        ElseIf Me.lbTel2.Text = "38" Or Me.lbTel7.Text = "38" Then
            Me.woord.Text = "k e n"
        ElseIf Me.lbTel2.Text = "42" Or Me.lbTel7.Text = "42" Then
            ' Codes 42 to 48 give words ending in "o n". If lbTel1 also holds a code, the word
            ' that block set is overwritten here, because this block runs later.
            Me.woord.Text = "k o n"
        ElseIf Me.lbTel2.Text = "43" Or Me.lbTel7.Text = "43" Then
            Me.woord.Text = "n o n"
        ElseIf Me.lbTel2.Text = "44" Or Me.lbTel7.Text = "44" Then
            Me.woord.Text = "p o n"
        ElseIf Me.lbTel2.Text = "45" Or Me.lbTel7.Text = "45" Then
            Me.woord.Text = "t o n"
        ElseIf Me.lbTel2.Text = "46" Or Me.lbTel7.Text = "46" Then
            Me.woord.Text = "w o n"
        ElseIf Me.lbTel2.Text = "47" Or Me.lbTel7.Text = "47" Then
            Me.woord.Text = "z o n"
        ElseIf Me.lbTel2.Text = "48" Or Me.lbTel7.Text = "48" Then
            Me.woord.Text = "r o n"
        ElseIf Me.lbTel2.Text = "52" Or Me.lbTel7.Text = "52" Then
            ' Codes 52 to 58 give words ending in "o t", closing this block. A code matched here
            ' can still be replaced by the lbTel3, lbTel4 or lbTel5 blocks below.
            Me.woord.Text = "b o t"
        ElseIf Me.lbTel2.Text = "53" Or Me.lbTel7.Text = "53" Then
            Me.woord.Text = "l o t"
        ElseIf Me.lbTel2.Text = "54" Or Me.lbTel7.Text = "54" Then
            Me.woord.Text = "p o t"
        ElseIf Me.lbTel2.Text = "55" Or Me.lbTel7.Text = "55" Then
            Me.woord.Text = "t o t"
        ElseIf Me.lbTel2.Text = "56" Or Me.lbTel7.Text = "56" Then
            Me.woord.Text = "r o t"
        ElseIf Me.lbTel2.Text = "57" Or Me.lbTel7.Text = "57" Then
            Me.woord.Text = "m o t"
        ElseIf Me.lbTel2.Text = "58" Or Me.lbTel7.Text = "58" Then
            Me.woord.Text = "z o t"
        End If

        ' Replaces any word set by the blocks above when lbTel3 or lbTel8 matches.
        If Me.lbTel3.Text = "2" Or Me.lbTel8.Text = "2" Then
            ' In this block the groups end in "a n", "a t", "i k", "o p", "a p" and "i n", for the
            ' same six code ranges as the blocks above.
            Me.woord.Text = "j a n"
        ElseIf Me.lbTel3.Text = "3" Or Me.lbTel8.Text = "3" Then
            Me.woord.Text = "k a n"
        ElseIf Me.lbTel3.Text = "4" Or Me.lbTel8.Text = "4" Then
            Me.woord.Text = "m a n"
        ElseIf Me.lbTel3.Text = "5" Or Me.lbTel8.Text = "5" Then
            Me.woord.Text = "p a n"
        ElseIf Me.lbTel3.Text = "6" Or Me.lbTel8.Text = "6" Then
            Me.woord.Text = "v a n"
        ElseIf Me.lbTel3.Text = "7" Or Me.lbTel8.Text = "7" Then
            Me.woord.Text = "w a n"
        ElseIf Me.lbTel3.Text = "8" Or Me.lbTel8.Text = "8" Then
            Me.woord.Text = "f a n"
        ElseIf Me.lbTel3.Text = "12" Or Me.lbTel8.Text = "12" Then
            ' Example: lbTel8 = "17" with lbTel9 and lbTel10 unmatched. The word is "k a t", and
            ' the lbTel8 recording block loads kat.mp3.
            Me.woord.Text = "l a t"
        ElseIf Me.lbTel3.Text = "13" Or Me.lbTel8.Text = "13" Then
            Me.woord.Text = "d a t"
        ElseIf Me.lbTel3.Text = "14" Or Me.lbTel8.Text = "14" Then
            Me.woord.Text = "w a t"
        ElseIf Me.lbTel3.Text = "15" Or Me.lbTel8.Text = "15" Then
            Me.woord.Text = "n a t"
        ElseIf Me.lbTel3.Text = "16" Or Me.lbTel8.Text = "16" Then
            Me.woord.Text = "r a t"
        ElseIf Me.lbTel3.Text = "17" Or Me.lbTel8.Text = "17" Then
            Me.woord.Text = "k a t"
        ElseIf Me.lbTel3.Text = "18" Or Me.lbTel8.Text = "18" Then
            Me.woord.Text = "m a t"
        ElseIf Me.lbTel3.Text = "22" Or Me.lbTel8.Text = "22" Then
            Me.woord.Text = "t i k"
        ElseIf Me.lbTel3.Text = "23" Or Me.lbTel8.Text = "23" Then
            Me.woord.Text = "h i k"
        ElseIf Me.lbTel3.Text = "24" Or Me.lbTel8.Text = "24" Then
            Me.woord.Text = "r i k"
        ElseIf Me.lbTel3.Text = "25" Or Me.lbTel8.Text = "25" Then
            Me.woord.Text = "s i k"
        ElseIf Me.lbTel3.Text = "26" Or Me.lbTel8.Text = "26" Then
            Me.woord.Text = "p i k"
        ElseIf Me.lbTel3.Text = "27" Or Me.lbTel8.Text = "27" Then
            Me.woord.Text = "m i k"
        ElseIf Me.lbTel3.Text = "28" Or Me.lbTel8.Text = "28" Then
            Me.woord.Text = "l i k"
        ElseIf Me.lbTel3.Text = "32" Or Me.lbTel8.Text = "32" Then
            ' Codes 32 to 38 give words ending in "o p". A matching lbTel2 or lbTel7 value set
            ' above loses to this block, because it runs later.
            Me.woord.Text = "k o p"
        ElseIf Me.lbTel3.Text = "33" Or Me.lbTel8.Text = "33" Then
            Me.woord.Text = "f o p"
        ElseIf Me.lbTel3.Text = "34" Or Me.lbTel8.Text = "34" Then
            Me.woord.Text = "p o p"
        ElseIf Me.lbTel3.Text = "35" Or Me.lbTel8.Text = "35" Then
            Me.woord.Text = "t o p"
        ElseIf Me.lbTel3.Text = "36" Or Me.lbTel8.Text = "36" Then
            Me.woord.Text = "s o p"
        ElseIf Me.lbTel3.Text = "37" Or Me.lbTel8.Text = "37" Then
            Me.woord.Text = "m o p"
        ElseIf Me.lbTel3.Text = "38" Or Me.lbTel8.Text = "38" Then
            Me.woord.Text = "h o p"
        ElseIf Me.lbTel3.Text = "42" Or Me.lbTel8.Text = "42" Then
            Me.woord.Text = "l a p"
        ElseIf Me.lbTel3.Text = "43" Or Me.lbTel8.Text = "43" Then
            Me.woord.Text = "h a p"
        ElseIf Me.lbTel3.Text = "44" Or Me.lbTel8.Text = "44" Then
            Me.woord.Text = "m a p"
        ElseIf Me.lbTel3.Text = "45" Or Me.lbTel8.Text = "45" Then
            Me.woord.Text = "p a p"
        ElseIf Me.lbTel3.Text = "46" Or Me.lbTel8.Text = "46" Then
            Me.woord.Text = "r a p"
        ElseIf Me.lbTel3.Text = "47" Or Me.lbTel8.Text = "47" Then
            Me.woord.Text = "s a p"
        ElseIf Me.lbTel3.Text = "48" Or Me.lbTel8.Text = "48" Then
            Me.woord.Text = "t a p"
        ElseIf Me.lbTel3.Text = "52" Or Me.lbTel8.Text = "52" Then
            ' Codes 52 to 58 give words ending in "i n". After this block only the lbTel4/lbTel9
            ' and lbTel5/lbTel10 pairs can still change the word.
            Me.woord.Text = "t i n"
        ElseIf Me.lbTel3.Text = "53" Or Me.lbTel8.Text = "53" Then
            Me.woord.Text = "z i n"
        ElseIf Me.lbTel3.Text = "54" Or Me.lbTel8.Text = "54" Then
            Me.woord.Text = "w i n"
        ElseIf Me.lbTel3.Text = "55" Or Me.lbTel8.Text = "55" Then
            Me.woord.Text = "v i n"
        ElseIf Me.lbTel3.Text = "56" Or Me.lbTel8.Text = "56" Then
            Me.woord.Text = "p i n"
        ElseIf Me.lbTel3.Text = "57" Or Me.lbTel8.Text = "57" Then
            Me.woord.Text = "m i n"
        ElseIf Me.lbTel3.Text = "58" Or Me.lbTel8.Text = "58" Then
            Me.woord.Text = "k i n"
        End If

        ' Replaces any word set by the blocks above when lbTel4 or lbTel9 matches.
        If Me.lbTel4.Text = "2" Or Me.lbTel9.Text = "2" Then
            ' Groups here end in "e t", "o k", "u l", "a s" and "a k" for codes 2 to 48. The 52 to
            ' 58 group is split: 52 to 54 end in "e s" and 55 to 58 in "e g".
            Me.woord.Text = "l e t"
        ElseIf Me.lbTel4.Text = "3" Or Me.lbTel9.Text = "3" Then
            Me.woord.Text = "s e t"
        ElseIf Me.lbTel4.Text = "4" Or Me.lbTel9.Text = "4" Then
            Me.woord.Text = "w e t"
        ElseIf Me.lbTel4.Text = "5" Or Me.lbTel9.Text = "5" Then
            Me.woord.Text = "n e t"
        ElseIf Me.lbTel4.Text = "6" Or Me.lbTel9.Text = "6" Then
            Me.woord.Text = "v e t"
        ElseIf Me.lbTel4.Text = "7" Or Me.lbTel9.Text = "7" Then
            Me.woord.Text = "z e t"
        ElseIf Me.lbTel4.Text = "8" Or Me.lbTel9.Text = "8" Then
            Me.woord.Text = "m e t"
        ElseIf Me.lbTel4.Text = "12" Or Me.lbTel9.Text = "12" Then
            ' Codes 12 to 18 give "o k" words, the same ending as codes 2 to 8 in the lbTel2
            ' block. With lbTel2 = "8" and lbTel4 = "13", this later block wins and the word is "s
            ' o k".
            Me.woord.Text = "r o k"
        ElseIf Me.lbTel4.Text = "13" Or Me.lbTel9.Text = "13" Then
            Me.woord.Text = "s o k"
        ElseIf Me.lbTel4.Text = "14" Or Me.lbTel9.Text = "14" Then
            Me.woord.Text = "t o k"
        ElseIf Me.lbTel4.Text = "15" Or Me.lbTel9.Text = "15" Then
            Me.woord.Text = "j o k"
        ElseIf Me.lbTel4.Text = "16" Or Me.lbTel9.Text = "16" Then
            ' lbTel4 values 16, 17 and 18 give the same words as lbTel2 values 8, 3 and 4 ("k o
            ' k", "f o k", "g o k"). The recording blocks below reuse the same files for them.
            Me.woord.Text = "k o k"
        ElseIf Me.lbTel4.Text = "17" Or Me.lbTel9.Text = "17" Then
            Me.woord.Text = "f o k"
        ElseIf Me.lbTel4.Text = "18" Or Me.lbTel9.Text = "18" Then
            Me.woord.Text = "g o k"
        ElseIf Me.lbTel4.Text = "22" Or Me.lbTel9.Text = "22" Then
            ' Codes 22 to 28 give words ending in "u l", one per units digit from 2 to 8.
            Me.woord.Text = "g u l"
        ElseIf Me.lbTel4.Text = "23" Or Me.lbTel9.Text = "23" Then
            Me.woord.Text = "l u l"
        ElseIf Me.lbTel4.Text = "24" Or Me.lbTel9.Text = "24" Then
            Me.woord.Text = "v u l"
        ElseIf Me.lbTel4.Text = "25" Or Me.lbTel9.Text = "25" Then
            Me.woord.Text = "n u l"
        ElseIf Me.lbTel4.Text = "26" Or Me.lbTel9.Text = "26" Then
            Me.woord.Text = "s u l"
        ElseIf Me.lbTel4.Text = "27" Or Me.lbTel9.Text = "27" Then
            Me.woord.Text = "m u l"
        ElseIf Me.lbTel4.Text = "28" Or Me.lbTel9.Text = "28" Then
            Me.woord.Text = "z u l"
        ElseIf Me.lbTel4.Text = "32" Or Me.lbTel9.Text = "32" Then
            ' Codes 32 to 38 give words ending in "a s". The lbTel9 recording block lists the
            ' matching files in the same order.
            Me.woord.Text = "j a s"
        ElseIf Me.lbTel4.Text = "33" Or Me.lbTel9.Text = "33" Then
            Me.woord.Text = "l a s"
        ElseIf Me.lbTel4.Text = "34" Or Me.lbTel9.Text = "34" Then
            Me.woord.Text = "w a s"
        ElseIf Me.lbTel4.Text = "35" Or Me.lbTel9.Text = "35" Then
            Me.woord.Text = "p a s"
        ElseIf Me.lbTel4.Text = "36" Or Me.lbTel9.Text = "36" Then
            Me.woord.Text = "r a s"
        ElseIf Me.lbTel4.Text = "37" Or Me.lbTel9.Text = "37" Then
            Me.woord.Text = "s a s"
        ElseIf Me.lbTel4.Text = "38" Or Me.lbTel9.Text = "38" Then
            Me.woord.Text = "t a s"
        ElseIf Me.lbTel4.Text = "42" Or Me.lbTel9.Text = "42" Then
            ' Codes 42 to 48 give words ending in "a k".
            Me.woord.Text = "d a k"
        ElseIf Me.lbTel4.Text = "43" Or Me.lbTel9.Text = "43" Then
            Me.woord.Text = "b a k"
        ElseIf Me.lbTel4.Text = "44" Or Me.lbTel9.Text = "44" Then
            Me.woord.Text = "l a k"
        ElseIf Me.lbTel4.Text = "45" Or Me.lbTel9.Text = "45" Then
            Me.woord.Text = "p a k"
        ElseIf Me.lbTel4.Text = "46" Or Me.lbTel9.Text = "46" Then
            Me.woord.Text = "t a k"
        ElseIf Me.lbTel4.Text = "47" Or Me.lbTel9.Text = "47" Then
            Me.woord.Text = "v a k"
        ElseIf Me.lbTel4.Text = "48" Or Me.lbTel9.Text = "48" Then
            Me.woord.Text = "z a k"
        ElseIf Me.lbTel4.Text = "52" Or Me.lbTel9.Text = "52" Then
            ' Only 52 to 54 end in "e s" in this group; 55 to 58 switch to "e g" words. A change
            ' to this range has to keep the lbTel9 recording list in the same order.
            Me.woord.Text = "m e s"
        ElseIf Me.lbTel4.Text = "53" Or Me.lbTel9.Text = "53" Then
            Me.woord.Text = "l e s"
        ElseIf Me.lbTel4.Text = "54" Or Me.lbTel9.Text = "54" Then
            Me.woord.Text = "z e s"
        ElseIf Me.lbTel4.Text = "55" Or Me.lbTel9.Text = "55" Then
            Me.woord.Text = "h e g"
        ElseIf Me.lbTel4.Text = "56" Or Me.lbTel9.Text = "56" Then
            Me.woord.Text = "l e g"
        ElseIf Me.lbTel4.Text = "57" Or Me.lbTel9.Text = "57" Then
            Me.woord.Text = "w e g"
        ElseIf Me.lbTel4.Text = "58" Or Me.lbTel9.Text = "58" Then
            Me.woord.Text = "z e g"
        End If

        ' This is the last word block, so a match on lbTel5 or lbTel10 decides woord.Text whatever
        ' the blocks above chose.
        If Me.lbTel5.Text = "2" Or Me.lbTel10.Text = "2" Then
            ' Every group in this block holds two endings. Codes 2 to 4 end in "i m" and 5 to 8 in
            ' "u t", and the same three-then-four split applies to each later range.
            Me.woord.Text = "t i m"
        ElseIf Me.lbTel5.Text = "3" Or Me.lbTel10.Text = "3" Then
            Me.woord.Text = "k i m"
        ElseIf Me.lbTel5.Text = "4" Or Me.lbTel10.Text = "4" Then
            Me.woord.Text = "w i m"
        ElseIf Me.lbTel5.Text = "5" Or Me.lbTel10.Text = "5" Then
            Me.woord.Text = "d u t"
        ElseIf Me.lbTel5.Text = "6" Or Me.lbTel10.Text = "6" Then
            Me.woord.Text = "h u t"
        ElseIf Me.lbTel5.Text = "7" Or Me.lbTel10.Text = "7" Then
            Me.woord.Text = "n u t"
        ElseIf Me.lbTel5.Text = "8" Or Me.lbTel10.Text = "8" Then
            Me.woord.Text = "p u t"
        ElseIf Me.lbTel5.Text = "12" Or Me.lbTel10.Text = "12" Then
            ' Codes 12 to 14 end in "o m" and 15 to 18 in "o r".
            Me.woord.Text = "d o m"
        ElseIf Me.lbTel5.Text = "13" Or Me.lbTel10.Text = "13" Then
            Me.woord.Text = "k o m"
        ElseIf Me.lbTel5.Text = "14" Or Me.lbTel10.Text = "14" Then
            Me.woord.Text = "s o m"
        ElseIf Me.lbTel5.Text = "15" Or Me.lbTel10.Text = "15" Then
            Me.woord.Text = "d o r"
        ElseIf Me.lbTel5.Text = "16" Or Me.lbTel10.Text = "16" Then
            Me.woord.Text = "m o r"
        ElseIf Me.lbTel5.Text = "17" Or Me.lbTel10.Text = "17" Then
            Me.woord.Text = "n o r"
        ElseIf Me.lbTel5.Text = "18" Or Me.lbTel10.Text = "18" Then
            Me.woord.Text = "p o r"
        ElseIf Me.lbTel5.Text = "22" Or Me.lbTel10.Text = "22" Then
            ' Codes 22 to 24 end in "u k" and 25 to 28 in "u n".
            Me.woord.Text = "b u k"
        ElseIf Me.lbTel5.Text = "23" Or Me.lbTel10.Text = "23" Then
            Me.woord.Text = "n u k"
        ElseIf Me.lbTel5.Text = "24" Or Me.lbTel10.Text = "24" Then
            Me.woord.Text = "r u k"
        ElseIf Me.lbTel5.Text = "25" Or Me.lbTel10.Text = "25" Then
            Me.woord.Text = "d u n"
        ElseIf Me.lbTel5.Text = "26" Or Me.lbTel10.Text = "26" Then
            Me.woord.Text = "h u n"
        ElseIf Me.lbTel5.Text = "27" Or Me.lbTel10.Text = "27" Then
            Me.woord.Text = "k u n"
        ElseIf Me.lbTel5.Text = "28" Or Me.lbTel10.Text = "28" Then
            Me.woord.Text = "g u n"
        ElseIf Me.lbTel5.Text = "32" Or Me.lbTel10.Text = "32" Then
            ' Codes 32 to 34 end in "a f" and 35 to 38 in "a g".
            Me.woord.Text = "p a f"
        ElseIf Me.lbTel5.Text = "33" Or Me.lbTel10.Text = "33" Then
            Me.woord.Text = "l a f"
        ElseIf Me.lbTel5.Text = "34" Or Me.lbTel10.Text = "34" Then
            Me.woord.Text = "k a f"
        ElseIf Me.lbTel5.Text = "35" Or Me.lbTel10.Text = "35" Then
            Me.woord.Text = "d a g"
        ElseIf Me.lbTel5.Text = "36" Or Me.lbTel10.Text = "36" Then
            Me.woord.Text = "l a g"
        ElseIf Me.lbTel5.Text = "37" Or Me.lbTel10.Text = "37" Then
            Me.woord.Text = "m a g"
        ElseIf Me.lbTel5.Text = "38" Or Me.lbTel10.Text = "38" Then
            Me.woord.Text = "z a g"
        ElseIf Me.lbTel5.Text = "42" Or Me.lbTel10.Text = "42" Then
            ' Codes 42 to 44 end in "e m", while 45 to 48 give "a r" words.
            Me.woord.Text = "r e m"
        ElseIf Me.lbTel5.Text = "43" Or Me.lbTel10.Text = "43" Then
            Me.woord.Text = "t e m"
        ElseIf Me.lbTel5.Text = "44" Or Me.lbTel10.Text = "44" Then
            Me.woord.Text = "s e m"
        ElseIf Me.lbTel5.Text = "45" Or Me.lbTel10.Text = "45" Then
            Me.woord.Text = "b a r"
        ElseIf Me.lbTel5.Text = "46" Or Me.lbTel10.Text = "46" Then
            Me.woord.Text = "k a r"
        ElseIf Me.lbTel5.Text = "47" Or Me.lbTel10.Text = "47" Then
            Me.woord.Text = "n a r"
        ElseIf Me.lbTel5.Text = "48" Or Me.lbTel10.Text = "48" Then
            Me.woord.Text = "w a r"
        ElseIf Me.lbTel5.Text = "52" Or Me.lbTel10.Text = "52" Then
            ' Codes 52 to 54 end in "i t" and 55 to 58 in "i p".
            Me.woord.Text = "w i t"
        ElseIf Me.lbTel5.Text = "53" Or Me.lbTel10.Text = "53" Then
            Me.woord.Text = "r i t"
        ElseIf Me.lbTel5.Text = "54" Or Me.lbTel10.Text = "54" Then
            Me.woord.Text = "z i t"
        ElseIf Me.lbTel5.Text = "55" Or Me.lbTel10.Text = "55" Then
            Me.woord.Text = "k i p"
        ElseIf Me.lbTel5.Text = "56" Or Me.lbTel10.Text = "56" Then
            Me.woord.Text = "l i p"
        ElseIf Me.lbTel5.Text = "57" Or Me.lbTel10.Text = "57" Then
            Me.woord.Text = "t i p"
        ElseIf Me.lbTel5.Text = "58" Or Me.lbTel10.Text = "58" Then
            ' With lbTel5 = "58" and lbTel10 = "0", the final word is "w i p". The audio control
            ' keeps the file chosen by lbTel6 to lbTel9 or by an earlier tick.
            Me.woord.Text = "w i p"
        End If

        ' The recording is chosen only from lbTel6 to lbTel10; lbTel1 to lbTel5 change the word
        ' but never audio.URL. Word and recording therefore agree only when the word was picked
        ' through one of lbTel6 to lbTel10. These blocks follow the same rules as the word blocks:
        ' they are unchained, so the last matching counter wins, and an unmatched value leaves
        ' audio.URL as it was. For example, with lbTel6 = "2" and lbTel7 = "2", woord shows "l o
        ' k" and audio loads lok.mp3. Both sets of blocks run in the same counter order, which
        ' keeps them in agreement.
        If Me.lbTel6.Text = "2" Then
            ' The path is absolute, so the recordings must be installed in C:\Cyrono-cd\Geluiden
            ' on the machine. Each file name is the shown word with its spaces removed, except one
            ' entry in the lbTel9 block.
            audio.URL = "C:\Cyrono-cd\Geluiden\dal.mp3"
        ElseIf Me.lbTel6.Text = "3" Then
            ' With lbTel6 = "3" and lbTel7 to lbTel10 all "0", gal.mp3 is the final URL, because
            ' no later recording block matches "0". It matches the "g a l" chosen above.
            audio.URL = "C:\Cyrono-cd\Geluiden\gal.mp3"
        ElseIf Me.lbTel6.Text = "4" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\lal.mp3"
        ElseIf Me.lbTel6.Text = "5" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\mal.mp3"
        ElseIf Me.lbTel6.Text = "6" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\tal.mp3"
        ElseIf Me.lbTel6.Text = "7" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\val.mp3"
        ElseIf Me.lbTel6.Text = "8" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\zal.mp3"
        ElseIf Me.lbTel6.Text = "12" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\dam.mp3"
        ElseIf Me.lbTel6.Text = "13" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\ham.mp3"
        ElseIf Me.lbTel6.Text = "14" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\lam.mp3"
        ElseIf Me.lbTel6.Text = "15" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\kam.mp3"
        ElseIf Me.lbTel6.Text = "16" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\nam.mp3"
        ElseIf Me.lbTel6.Text = "17" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\ram.mp3"
        ElseIf Me.lbTel6.Text = "18" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\tam.mp3"
        ElseIf Me.lbTel6.Text = "22" Then
            ' Codes 22 to 28 load the "e k" recordings in the same order as the lbTel1/lbTel6 word
            ' block.
            audio.URL = "C:\Cyrono-cd\Geluiden\lek.mp3"
        ElseIf Me.lbTel6.Text = "23" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\gek.mp3"
        ElseIf Me.lbTel6.Text = "24" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\wek.mp3"
        ElseIf Me.lbTel6.Text = "25" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\nek.mp3"
        ElseIf Me.lbTel6.Text = "26" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\pek.mp3"
        ElseIf Me.lbTel6.Text = "27" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\dek.mp3"
        ElseIf Me.lbTel6.Text = "28" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\hek.mp3"
        ElseIf Me.lbTel6.Text = "32" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\lel.mp3"
        ElseIf Me.lbTel6.Text = "33" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\fel.mp3"
        ElseIf Me.lbTel6.Text = "34" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\wel.mp3"
        ElseIf Me.lbTel6.Text = "35" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\vel.mp3"
        ElseIf Me.lbTel6.Text = "36" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\pel.mp3"
        ElseIf Me.lbTel6.Text = "37" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\tel.mp3"
        ElseIf Me.lbTel6.Text = "38" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\hel.mp3"
        ElseIf Me.lbTel6.Text = "42" Then
            ' Codes 42 to 48 load the "i l" recordings. An lbTel6 value here can still be
            ' overridden by a match on lbTel7 to lbTel10 below.
            audio.URL = "C:\Cyrono-cd\Geluiden\til.mp3"
        ElseIf Me.lbTel6.Text = "43" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\vil.mp3"
        ElseIf Me.lbTel6.Text = "44" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\ril.mp3"
        ElseIf Me.lbTel6.Text = "45" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\dil.mp3"
        ElseIf Me.lbTel6.Text = "46" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\pil.mp3"
        ElseIf Me.lbTel6.Text = "47" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\wil.mp3"
        ElseIf Me.lbTel6.Text = "48" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\gil.mp3"
        ElseIf Me.lbTel6.Text = "52" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\lis.mp3"
        ElseIf Me.lbTel6.Text = "53" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\vis.mp3"
        ElseIf Me.lbTel6.Text = "54" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\sis.mp3"
        ElseIf Me.lbTel6.Text = "55" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\dis.mp3"
        ElseIf Me.lbTel6.Text = "56" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\mis.mp3"
        ElseIf Me.lbTel6.Text = "57" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\wis.mp3"
        ElseIf Me.lbTel6.Text = "58" Then
            ' "58" is the last code tested for lbTel6. Anything else, including "0", leaves the
            ' URL for the later blocks or for an earlier tick.
            audio.URL = "C:\Cyrono-cd\Geluiden\nis.mp3"
        End If

        ' Runs after the lbTel6 block, so a match here replaces the URL that block set.
        If Me.lbTel7.Text = "2" Then
            ' With lbTel6 = "2" and lbTel7 = "0", this block matches nothing and dal.mp3 from the
            ' block above stays loaded.
            audio.URL = "C:\Cyrono-cd\Geluiden\lok.mp3"
        ElseIf Me.lbTel7.Text = "3" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\fok.mp3"
        ElseIf Me.lbTel7.Text = "4" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\gok.mp3"
        ElseIf Me.lbTel7.Text = "5" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\dok.mp3"
        ElseIf Me.lbTel7.Text = "6" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\wok.mp3"
        ElseIf Me.lbTel7.Text = "7" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\hok.mp3"
        ElseIf Me.lbTel7.Text = "8" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\kok.mp3"
        ElseIf Me.lbTel7.Text = "12" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\rol.mp3"
        ElseIf Me.lbTel7.Text = "13" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\dol.mp3"
        ElseIf Me.lbTel7.Text = "14" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\hol.mp3"
        ElseIf Me.lbTel7.Text = "15" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\lol.mp3"
        ElseIf Me.lbTel7.Text = "16" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\wol.mp3"
        ElseIf Me.lbTel7.Text = "17" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\vol.mp3"
        ElseIf Me.lbTel7.Text = "18" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\mol.mp3"
        ElseIf Me.lbTel7.Text = "22" Then
            ' lbTel7 = "22" loads bus.mp3, matching "b u s" from the lbTel2/lbTel7 word block.
            audio.URL = "C:\Cyrono-cd\Geluiden\bus.mp3"
        ElseIf Me.lbTel7.Text = "23" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\lus.mp3"
        ElseIf Me.lbTel7.Text = "24" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\kus.mp3"
        ElseIf Me.lbTel7.Text = "25" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\rus.mp3"
        ElseIf Me.lbTel7.Text = "26" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\sus.mp3"
        ElseIf Me.lbTel7.Text = "27" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\mus.mp3"
        ElseIf Me.lbTel7.Text = "28" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\zus.mp3"
        ElseIf Me.lbTel7.Text = "32" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\den.mp3"
        ElseIf Me.lbTel7.Text = "33" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\ren.mp3"
        ElseIf Me.lbTel7.Text = "34" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\wen.mp3"
        ElseIf Me.lbTel7.Text = "35" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\ven.mp3"
        ElseIf Me.lbTel7.Text = "36" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\pen.mp3"
        ElseIf Me.lbTel7.Text = "37" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\men.mp3"
        ElseIf Me.lbTel7.Text = "38" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\ken.mp3"
        ElseIf Me.lbTel7.Text = "42" Then
            ' Codes 42 to 48 load the "o n" recordings in the same order as the word block.
            audio.URL = "C:\Cyrono-cd\Geluiden\kon.mp3"
        ElseIf Me.lbTel7.Text = "43" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\non.mp3"
        ElseIf Me.lbTel7.Text = "44" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\pon.mp3"
        ElseIf Me.lbTel7.Text = "45" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\ton.mp3"
        ElseIf Me.lbTel7.Text = "46" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\won.mp3"
        ElseIf Me.lbTel7.Text = "47" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\zon.mp3"
        ElseIf Me.lbTel7.Text = "48" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\ron.mp3"
        ElseIf Me.lbTel7.Text = "52" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\bot.mp3"
        ElseIf Me.lbTel7.Text = "53" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\lot.mp3"
        ElseIf Me.lbTel7.Text = "54" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\pot.mp3"
        ElseIf Me.lbTel7.Text = "55" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\tot.mp3"
        ElseIf Me.lbTel7.Text = "56" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\rot.mp3"
        ElseIf Me.lbTel7.Text = "57" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\mot.mp3"
        ElseIf Me.lbTel7.Text = "58" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\zot.mp3"
        End If

        ' Runs after the lbTel6 and lbTel7 blocks, so a match on lbTel8 replaces their URL.
        If Me.lbTel8.Text = "2" Then
            ' lbTel3 = "2" on its own shows "j a n" but never reaches this block, which tests
            ' lbTel8 only. In that case the audio control keeps its earlier file.
            audio.URL = "C:\Cyrono-cd\Geluiden\jan.mp3"
        ElseIf Me.lbTel8.Text = "3" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\kan.mp3"
        ElseIf Me.lbTel8.Text = "4" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\man.mp3"
        ElseIf Me.lbTel8.Text = "5" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\pan.mp3"
        ElseIf Me.lbTel8.Text = "6" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\van.mp3"
        ElseIf Me.lbTel8.Text = "7" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\wan.mp3"
        ElseIf Me.lbTel8.Text = "8" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\fan.mp3"
        ElseIf Me.lbTel8.Text = "12" Then
            ' Codes 12 to 18 load the "a t" recordings. For example, "16" gives rat.mp3 alongside
            ' the word "r a t".
            audio.URL = "C:\Cyrono-cd\Geluiden\lat.mp3"
        ElseIf Me.lbTel8.Text = "13" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\dat.mp3"
        ElseIf Me.lbTel8.Text = "14" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\wat.mp3"
        ElseIf Me.lbTel8.Text = "15" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\nat.mp3"
        ElseIf Me.lbTel8.Text = "16" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\rat.mp3"
        ElseIf Me.lbTel8.Text = "17" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\kat.mp3"
        ElseIf Me.lbTel8.Text = "18" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\mat.mp3"
        ElseIf Me.lbTel8.Text = "22" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\tik.mp3"
        ElseIf Me.lbTel8.Text = "23" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\hik.mp3"
        ElseIf Me.lbTel8.Text = "24" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\rik.mp3"
        ElseIf Me.lbTel8.Text = "25" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\sik.mp3"
        ElseIf Me.lbTel8.Text = "26" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\pik.mp3"
        ElseIf Me.lbTel8.Text = "27" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\mik.mp3"
        ElseIf Me.lbTel8.Text = "28" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\lik.mp3"
        ElseIf Me.lbTel8.Text = "32" Then
            ' Codes 32 to 38 load the "o p" recordings, so lbTel8 = "35" gives top.mp3 and the
            ' word "t o p".
            audio.URL = "C:\Cyrono-cd\Geluiden\kop.mp3"
        ElseIf Me.lbTel8.Text = "33" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\fop.mp3"
        ElseIf Me.lbTel8.Text = "34" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\pop.mp3"
        ElseIf Me.lbTel8.Text = "35" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\top.mp3"
        ElseIf Me.lbTel8.Text = "36" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\sop.mp3"
        ElseIf Me.lbTel8.Text = "37" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\mop.mp3"
        ElseIf Me.lbTel8.Text = "38" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\hop.mp3"
        ElseIf Me.lbTel8.Text = "42" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\lap.mp3"
        ElseIf Me.lbTel8.Text = "43" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\hap.mp3"
        ElseIf Me.lbTel8.Text = "44" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\map.mp3"
        ElseIf Me.lbTel8.Text = "45" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\pap.mp3"
        ElseIf Me.lbTel8.Text = "46" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\rap.mp3"
        ElseIf Me.lbTel8.Text = "47" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\sap.mp3"
        ElseIf Me.lbTel8.Text = "48" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\tap.mp3"
        ElseIf Me.lbTel8.Text = "52" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\tin.mp3"
        ElseIf Me.lbTel8.Text = "53" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\zin.mp3"
        ElseIf Me.lbTel8.Text = "54" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\win.mp3"
        ElseIf Me.lbTel8.Text = "55" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\vin.mp3"
        ElseIf Me.lbTel8.Text = "56" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\pin.mp3"
        ElseIf Me.lbTel8.Text = "57" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\min.mp3"
        ElseIf Me.lbTel8.Text = "58" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\kin.mp3"
        End If

        ' Runs after the blocks above, so a match on lbTel9 replaces their URL.
        If Me.lbTel9.Text = "2" Then
            ' Codes 2 to 8 load the "e t" recordings. An lbTel8 file set above is replaced by any
            ' match on lbTel9.
            audio.URL = "C:\Cyrono-cd\Geluiden\let.mp3"
        ElseIf Me.lbTel9.Text = "3" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\set.mp3"
        ElseIf Me.lbTel9.Text = "4" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\wet.mp3"
        ElseIf Me.lbTel9.Text = "5" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\net.mp3"
        ElseIf Me.lbTel9.Text = "6" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\vet.mp3"
        ElseIf Me.lbTel9.Text = "7" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\zet.mp3"
        ElseIf Me.lbTel9.Text = "8" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\met.mp3"
        ElseIf Me.lbTel9.Text = "12" Then
            ' Codes 12 to 15 load "o k" files that only this block uses. Codes 16 to 18 reuse
            ' files from the lbTel7 block.
            audio.URL = "C:\Cyrono-cd\Geluiden\rok.mp3"
        ElseIf Me.lbTel9.Text = "13" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\sok.mp3"
        ElseIf Me.lbTel9.Text = "14" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\tok.mp3"
        ElseIf Me.lbTel9.Text = "15" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\jok.mp3"
        ElseIf Me.lbTel9.Text = "16" Then
            ' kok.mp3, fok.mp3 and gok.mp3 are shared with lbTel7 values 8, 3 and 4; one file
            ' serves both counters.
            audio.URL = "C:\Cyrono-cd\Geluiden\kok.mp3"
        ElseIf Me.lbTel9.Text = "17" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\fok.mp3"
        ElseIf Me.lbTel9.Text = "18" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\gok.mp3"
        ElseIf Me.lbTel9.Text = "22" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\gul.mp3"
        ElseIf Me.lbTel9.Text = "23" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\lul.mp3"
        ElseIf Me.lbTel9.Text = "24" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\vul.mp3"
        ElseIf Me.lbTel9.Text = "25" Then
            ' Unlike every other entry, this file name has a hyphen after the word, so the
            ' recording on disk must be named nul-.mp3 exactly for "n u l" to have its sound.
            audio.URL = "C:\Cyrono-cd\Geluiden\nul-.mp3"
        ElseIf Me.lbTel9.Text = "26" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\sul.mp3"
        ElseIf Me.lbTel9.Text = "27" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\mul.mp3"
        ElseIf Me.lbTel9.Text = "28" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\zul.mp3"
        ElseIf Me.lbTel9.Text = "32" Then
            ' Codes 32 to 38 load the "a s" recordings in the order of the lbTel4/lbTel9 word
            ' block.
            audio.URL = "C:\Cyrono-cd\Geluiden\jas.mp3"
        ElseIf Me.lbTel9.Text = "33" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\las.mp3"
        ElseIf Me.lbTel9.Text = "34" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\was.mp3"
        ElseIf Me.lbTel9.Text = "35" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\pas.mp3"
        ElseIf Me.lbTel9.Text = "36" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\ras.mp3"
        ElseIf Me.lbTel9.Text = "37" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\sas.mp3"
        ElseIf Me.lbTel9.Text = "38" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\tas.mp3"
        ElseIf Me.lbTel9.Text = "42" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\dak.mp3"
        ElseIf Me.lbTel9.Text = "43" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\bak.mp3"
        ElseIf Me.lbTel9.Text = "44" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\lak.mp3"
        ElseIf Me.lbTel9.Text = "45" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\pak.mp3"
        ElseIf Me.lbTel9.Text = "46" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\tak.mp3"
        ElseIf Me.lbTel9.Text = "47" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\vak.mp3"
        ElseIf Me.lbTel9.Text = "48" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\zak.mp3"
        ElseIf Me.lbTel9.Text = "52" Then
            ' The 52 to 58 range is split like the word block: 52 to 54 load "e s" files and 55 to
            ' 58 load "e g" files.
            audio.URL = "C:\Cyrono-cd\Geluiden\mes.mp3"
        ElseIf Me.lbTel9.Text = "53" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\les.mp3"
        ElseIf Me.lbTel9.Text = "54" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\zes.mp3"
        ElseIf Me.lbTel9.Text = "55" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\heg.mp3"
        ElseIf Me.lbTel9.Text = "56" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\leg.mp3"
        ElseIf Me.lbTel9.Text = "57" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\weg.mp3"
        ElseIf Me.lbTel9.Text = "58" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\zeg.mp3"
        End If

        ' This is the last recording block, so a match on lbTel10 decides audio.URL over every
        ' block above.
        If Me.lbTel10.Text = "2" Then
            ' With lbTel10 = "5", the URL becomes dut.mp3 whatever lbTel6 to lbTel9 hold. The last
            ' word block also ends on "d u t", so word and sound agree.
            audio.URL = "C:\Cyrono-cd\Geluiden\tim.mp3"
        ElseIf Me.lbTel10.Text = "3" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\kim.mp3"
        ElseIf Me.lbTel10.Text = "4" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\wim.mp3"
        ElseIf Me.lbTel10.Text = "5" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\dut.mp3"
        ElseIf Me.lbTel10.Text = "6" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\hut.mp3"
        ElseIf Me.lbTel10.Text = "7" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\nut.mp3"
        ElseIf Me.lbTel10.Text = "8" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\put.mp3"
        ElseIf Me.lbTel10.Text = "12" Then
            ' Codes 12 to 14 load "o m" files and 15 to 18 "o r" files, following the split in the
            ' lbTel5/lbTel10 word block.
            audio.URL = "C:\Cyrono-cd\Geluiden\dom.mp3"
        ElseIf Me.lbTel10.Text = "13" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\kom.mp3"
        ElseIf Me.lbTel10.Text = "14" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\som.mp3"
        ElseIf Me.lbTel10.Text = "15" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\dor.mp3"
        ElseIf Me.lbTel10.Text = "16" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\mor.mp3"
        ElseIf Me.lbTel10.Text = "17" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\nor.mp3"
        ElseIf Me.lbTel10.Text = "18" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\por.mp3"
        ElseIf Me.lbTel10.Text = "22" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\buk.mp3"
        ElseIf Me.lbTel10.Text = "23" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\nuk.mp3"
        ElseIf Me.lbTel10.Text = "24" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\ruk.mp3"
        ElseIf Me.lbTel10.Text = "25" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\dun.mp3"
        ElseIf Me.lbTel10.Text = "26" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\hun.mp3"
        ElseIf Me.lbTel10.Text = "27" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\kun.mp3"
        ElseIf Me.lbTel10.Text = "28" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\gun.mp3"
        ElseIf Me.lbTel10.Text = "32" Then
            ' Codes 32 to 34 load "a f" files and 35 to 38 "a g" files.
            audio.URL = "C:\Cyrono-cd\Geluiden\paf.mp3"
        ElseIf Me.lbTel10.Text = "33" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\laf.mp3"
        ElseIf Me.lbTel10.Text = "34" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\kaf.mp3"
        ElseIf Me.lbTel10.Text = "35" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\dag.mp3"
        ElseIf Me.lbTel10.Text = "36" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\lag.mp3"
        ElseIf Me.lbTel10.Text = "37" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\mag.mp3"
        ElseIf Me.lbTel10.Text = "38" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\zag.mp3"
        ElseIf Me.lbTel10.Text = "42" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\rem.mp3"
        ElseIf Me.lbTel10.Text = "43" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\tem.mp3"
        ElseIf Me.lbTel10.Text = "44" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\sem.mp3"
        ElseIf Me.lbTel10.Text = "45" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\bar.mp3"
        ElseIf Me.lbTel10.Text = "46" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\kar.mp3"
        ElseIf Me.lbTel10.Text = "47" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\nar.mp3"
        ElseIf Me.lbTel10.Text = "48" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\war.mp3"
        ElseIf Me.lbTel10.Text = "52" Then
            ' Codes 52 to 54 load "i t" files and 55 to 58 "i p" files.
            audio.URL = "C:\Cyrono-cd\Geluiden\wit.mp3"
        ElseIf Me.lbTel10.Text = "53" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\rit.mp3"
        ElseIf Me.lbTel10.Text = "54" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\zit.mp3"
        ElseIf Me.lbTel10.Text = "55" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\kip.mp3"
        ElseIf Me.lbTel10.Text = "56" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\lip.mp3"
        ElseIf Me.lbTel10.Text = "57" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\tip.mp3"
        ElseIf Me.lbTel10.Text = "58" Then
            ' A value such as "59" or "0" matches nothing here, so audio.URL keeps the file chosen
            ' by an earlier block or an earlier tick. Setting a URL does not show the player; only
            ' the first two feedback branches make it visible.
            audio.URL = "C:\Cyrono-cd\Geluiden\wip.mp3"
        End If
    End Sub
End Class
