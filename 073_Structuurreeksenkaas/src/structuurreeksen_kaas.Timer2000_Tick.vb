' Runs once after an answer has been marked with the goed1 or goed2 icon: it clears that feedback,
' sets the next prompt in raad0, and shows the next word in woord with its sound in audio.URL.
' State comes from the Text of the labels lbTel1 to lbTel6, each holding a numeric code set
' elsewhere on the form. Each code maps to a spaced-out four-letter Dutch word, and codes in
' lbTel4 to lbTel6 also map to an mp3 file. The handler switches its own timer off first, so it
' runs once for each time other code sets Timer2000.Enabled. The word and sound blocks run in a
' fixed order, and each later block overwrites an earlier one, so lbTel3/lbTel6 win over
' lbTel2/lbTel5, which win over lbTel1/lbTel4.
Partial Public Class structuurreeksen_kaas
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reads only the visibility of goed1 and goed2 and the Text of tbNaam and the lbTel labels. It
    ''' writes visibility flags, raad0.Text, woord.Text and audio.URL, and no values are kept
    ''' between ticks.
    ''' </summary>
    Private Sub Timer2000_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2000.Tick

        ' Disabling the timer before anything else makes this a one-shot step. Without it the
        ' whole handler would run again on every interval and repeat all the assignments below.
        Timer2000.Enabled = False
        ' In VB, And binds tighter than Or, so this reads as goed1 visible and at least one of
        ' lbTel4, lbTel5 or lbTel6 not equal to "0". And and Or do not short-circuit, so all three
        ' labels are read every time. Example: goed1 visible, lbTel4 = "0", lbTel5 = "13" gives
        ' True. With all three at "0" control falls to the goed1-only branch further down.
        If goed1.Visible = True And lbTel4.Text <> "0" Or goed1.Visible = True And lbTel5.Text <> "0" Or goed1.Visible = True And lbTel6.Text <> "0" Then 'Als goed1 zichtbaar is
            goed1.Visible = False  ' Het icoontje goedzetten onzichtbaar
            ' raad1 is hidden together with goed1 here and in the goed1-only branch, so the two
            ' are always cleared as a pair.
            raad1.Visible = False
            ' audio is made visible only in the two branches where some of lbTel4 to lbTel6 is not
            ' "0". Those are the same labels the sound blocks read to choose audio.URL, so the
            ' player appears only when a sound file may be assigned.
            audio.Visible = True

            ' The prompt starts with the name typed in tbNaam and asks the player to click the
            ' white triangle. The hyphens split words into syllables for display, and the double
            ' spaces are part of the shown text.
            raad0.Text = tbNaam.Text & ", klik  op  de  wit-te  drie-hoek."


        ElseIf goed2.Visible = True And lbTel4.Text <> "0" Or goed2.Visible = True And lbTel5.Text <> "0" Or goed2.Visible = True And lbTel6.Text <> "0" Then
            ' Reached only when the goed1 test failed. If goed1 and goed2 are both visible, this
            ' tick clears only goed1 and raad1 and leaves goed2 shown. The condition uses the same
            ' And-before-Or grouping as the goed1 test.
            goed2.Visible = False
            raad2.Visible = False
            audio.Visible = True
            ' Same white-triangle prompt as the goed1 case, so the text does not depend on which
            ' icon was shown.
            raad0.Text = tbNaam.Text & ", klik  op  de  wit-te  drie-hoek."

        ElseIf goed1.Visible = True Then ' Als goed1 zichtbaar is

            ' Fallback when goed1 is visible but lbTel4, lbTel5 and lbTel6 all read "0". The icon
            ' is cleared, but audio is neither shown nor hidden, so it keeps its earlier
            ' visibility.
            goed1.Visible = False  ' Het icoontje goedzetten onzichtbaar
            raad1.Visible = False
            ' This prompt asks the player to look at the word and click the right first letter,
            ' again with the tbNaam name. It is used only when no sound code is set, in place of
            ' the white-triangle prompt.
            raad0.Text = "be-kijk het woord goed en klik dan op de juis-te be-gin-let-ter, " & tbNaam.Text & " !"


        ElseIf goed2.Visible = True Then
            ' Same fallback for goed2, reached only when goed1 is hidden. If neither icon is
            ' visible, none of these four branches runs and raad0 keeps its previous text, but the
            ' word and sound blocks below still run.
            goed2.Visible = False
            raad2.Visible = False
            raad0.Text = "be-kijk het woord goed en klik dan op de juis-te be-gin-let-ter, " & tbNaam.Text & " !"
        End If

        ' First word block, keyed on lbTel1 or lbTel4. The tens digit picks a group of seven words
        ' (none for -aak, 1 for -aas, 2 for -eer, 3 for -eel, 4 for -oor), and the unit digit 2 to
        ' 8 picks the word within the group. Matching is exact text, so "02" or " 2" matches
        ' nothing. Example: lbTel1 = "14" gives "m a a s".
        If lbTel1.Text = "2" Or lbTel4.Text = "2" Then
            ' Each test is lbTel1 = v Or lbTel4 = v, and the tests run in rising code order, so
            ' when both labels hold codes the smaller one wins. Example: lbTel1 = "12" with lbTel4
            ' = "3" stops here at "3" and shows "k a ak", not "g a a s".
            woord.Text = "j a ak"
        ElseIf lbTel1.Text = "3" Or lbTel4.Text = "3" Then
            woord.Text = "k a ak"
        ElseIf lbTel1.Text = "4" Or lbTel4.Text = "4" Then
            woord.Text = "m a ak"
        ElseIf lbTel1.Text = "5" Or lbTel4.Text = "5" Then
            woord.Text = "r a ak"
        ElseIf lbTel1.Text = "6" Or lbTel4.Text = "6" Then
            woord.Text = "t a ak"
        ElseIf lbTel1.Text = "7" Or lbTel4.Text = "7" Then
            woord.Text = "v a ak"
        ElseIf lbTel1.Text = "8" Or lbTel4.Text = "8" Then
            woord.Text = "z a ak"

        ElseIf lbTel1.Text = "12" Or lbTel4.Text = "12" Then
            ' Codes 9, 10 and 11 are skipped between groups, so the tens digit alone names the
            ' group and the unit digit always runs from 2 to 8.
            woord.Text = "g a a s"
        ElseIf lbTel1.Text = "13" Or lbTel4.Text = "13" Then
            woord.Text = "k a a s"
        ElseIf lbTel1.Text = "14" Or lbTel4.Text = "14" Then
            woord.Text = "m a a s"
        ElseIf lbTel1.Text = "15" Or lbTel4.Text = "15" Then
            woord.Text = "r a a s"
        ElseIf lbTel1.Text = "16" Or lbTel4.Text = "16" Then
            woord.Text = "b a a s"
        ElseIf lbTel1.Text = "17" Or lbTel4.Text = "17" Then
            woord.Text = "v a a s"
        ElseIf lbTel1.Text = "18" Or lbTel4.Text = "18" Then
            woord.Text = "w a a s"

        ElseIf lbTel1.Text = "22" Or lbTel4.Text = "22" Then
            ' Group 2x of the first block. Each group ends at unit 8, so a code ending in 9
            ' matches nothing in any block.
            woord.Text = "k e e r"
        ElseIf lbTel1.Text = "23" Or lbTel4.Text = "23" Then
            woord.Text = "v e e r"
        ElseIf lbTel1.Text = "24" Or lbTel4.Text = "24" Then
            woord.Text = "m e e r"
        ElseIf lbTel1.Text = "25" Or lbTel4.Text = "25" Then
            woord.Text = "l e e r"
        ElseIf lbTel1.Text = "26" Or lbTel4.Text = "26" Then
            woord.Text = "z e e r"
        ElseIf lbTel1.Text = "27" Or lbTel4.Text = "27" Then
            woord.Text = "b e e r"
        ElseIf lbTel1.Text = "28" Or lbTel4.Text = "28" Then
            woord.Text = "w e e r"

        ElseIf lbTel1.Text = "32" Or lbTel4.Text = "32" Then
            woord.Text = "k e e l"
        ElseIf lbTel1.Text = "33" Or lbTel4.Text = "33" Then
            woord.Text = "v e e l"
        ElseIf lbTel1.Text = "34" Or lbTel4.Text = "34" Then
            woord.Text = "m e e l"
        ElseIf lbTel1.Text = "35" Or lbTel4.Text = "35" Then
            woord.Text = "g e e l"
        ElseIf lbTel1.Text = "36" Or lbTel4.Text = "36" Then
            woord.Text = "z e e l"
        ElseIf lbTel1.Text = "37" Or lbTel4.Text = "37" Then
            woord.Text = "t e e l"
        ElseIf lbTel1.Text = "38" Or lbTel4.Text = "38" Then
            woord.Text = "h e e l"


        ElseIf lbTel1.Text = "42" Or lbTel4.Text = "42" Then
            ' Group 4x is the last group of the first block. Codes 52 to 58 in lbTel1 or lbTel4
            ' match nothing here and leave woord as it was.
            woord.Text = "d o o r"
        ElseIf lbTel1.Text = "43" Or lbTel4.Text = "43" Then
            woord.Text = "f o o r"
        ElseIf lbTel1.Text = "44" Or lbTel4.Text = "44" Then
            woord.Text = "h o o r"
        ElseIf lbTel1.Text = "45" Or lbTel4.Text = "45" Then
            woord.Text = "k o o r"
        ElseIf lbTel1.Text = "46" Or lbTel4.Text = "46" Then
            woord.Text = "m o o r"
        ElseIf lbTel1.Text = "47" Or lbTel4.Text = "47" Then
            woord.Text = "n o o r"
        ElseIf lbTel1.Text = "48" Or lbTel4.Text = "48" Then
            ' A code with no branch, including "0" itself, leaves woord.Text unchanged by this
            ' block. It then shows whatever earlier code set, unless a later block matches.
            woord.Text = "v o o r"
        End If


        ''****************'DUUR FIER GIER HIER KIER LIER MIER ****************************************
        If lbTel2.Text = "2" Or lbTel5.Text = "2" Then
            ' Second word block, keyed on lbTel2 or lbTel5. It runs after the first block
            ' regardless of its result, so any match here overwrites woord. It has six groups,
            ' tens digit none through 5, with units 2 to 8. Example: lbTel4 = "13" and lbTel5 =
            ' "2" end with woord = "d u u r". The sound blocks run in the same order, so audio.URL
            ' also ends on the lbTel5 file.
            woord.Text = "d u u r"
        ElseIf lbTel2.Text = "3" Or lbTel5.Text = "3" Then
            woord.Text = "g u u r"
        ElseIf lbTel2.Text = "4" Or lbTel5.Text = "4" Then
            woord.Text = "h u u r"
        ElseIf lbTel2.Text = "5" Or lbTel5.Text = "5" Then
            woord.Text = "k u u r"
        ElseIf lbTel2.Text = "6" Or lbTel5.Text = "6" Then
            woord.Text = "m u u r"
        ElseIf lbTel2.Text = "7" Or lbTel5.Text = "7" Then
            woord.Text = "v u u r"
        ElseIf lbTel2.Text = "8" Or lbTel5.Text = "8" Then
            woord.Text = "z u u r"

        ElseIf lbTel2.Text = "12" Or lbTel5.Text = "12" Then
            woord.Text = "d i e r"
        ElseIf lbTel2.Text = "13" Or lbTel5.Text = "13" Then
            woord.Text = "f i e r"
        ElseIf lbTel2.Text = "14" Or lbTel5.Text = "14" Then
            woord.Text = "g i e r"
        ElseIf lbTel2.Text = "15" Or lbTel5.Text = "15" Then
            woord.Text = "h i e r"
        ElseIf lbTel2.Text = "16" Or lbTel5.Text = "16" Then
            woord.Text = "k i e r"
        ElseIf lbTel2.Text = "17" Or lbTel5.Text = "17" Then
            woord.Text = "l i e r"
        ElseIf lbTel2.Text = "18" Or lbTel5.Text = "18" Then
            woord.Text = "m i e r"


        ElseIf lbTel2.Text = "22" Or lbTel5.Text = "22" Then
            ' The same code names a different word in each block: "22" is "k e e r" in the first,
            ' "h a a g" here and "h o o g" in the third. Which label holds a code matters as much
            ' as the code itself.
            woord.Text = "h a a g"
        ElseIf lbTel2.Text = "23" Or lbTel5.Text = "23" Then
            woord.Text = "d a a g"
        ElseIf lbTel2.Text = "24" Or lbTel5.Text = "24" Then
            woord.Text = "m a a g"
        ElseIf lbTel2.Text = "25" Or lbTel5.Text = "25" Then
            woord.Text = "l a a g"
        ElseIf lbTel2.Text = "26" Or lbTel5.Text = "26" Then
            woord.Text = "z a a g"
        ElseIf lbTel2.Text = "27" Or lbTel5.Text = "27" Then
            woord.Text = "v a a g"
        ElseIf lbTel2.Text = "28" Or lbTel5.Text = "28" Then
            woord.Text = "w a a g"


        ElseIf lbTel2.Text = "32" Or lbTel5.Text = "32" Then
            ' Group 3x of this block. As in every word block, the smaller code wins when lbTel2
            ' and lbTel5 both hold matching codes.
            woord.Text = "g i e t"
        ElseIf lbTel2.Text = "33" Or lbTel5.Text = "33" Then
            woord.Text = "l i e t"
        ElseIf lbTel2.Text = "34" Or lbTel5.Text = "34" Then
            woord.Text = "m i e t"
        ElseIf lbTel2.Text = "35" Or lbTel5.Text = "35" Then
            woord.Text = "n i e t"
        ElseIf lbTel2.Text = "36" Or lbTel5.Text = "36" Then
            woord.Text = "p i e t"
        ElseIf lbTel2.Text = "37" Or lbTel5.Text = "37" Then
            woord.Text = "r i e t"
        ElseIf lbTel2.Text = "38" Or lbTel5.Text = "38" Then
            woord.Text = "z i e t"

        ElseIf lbTel2.Text = "42" Or lbTel5.Text = "42" Then
            woord.Text = "h a a l"
        ElseIf lbTel2.Text = "43" Or lbTel5.Text = "43" Then
            woord.Text = "d a a l"
        ElseIf lbTel2.Text = "44" Or lbTel5.Text = "44" Then
            woord.Text = "m a a l"
        ElseIf lbTel2.Text = "45" Or lbTel5.Text = "45" Then
            woord.Text = "p a a l"
        ElseIf lbTel2.Text = "46" Or lbTel5.Text = "46" Then
            woord.Text = "z a a l"
        ElseIf lbTel2.Text = "47" Or lbTel5.Text = "47" Then
            woord.Text = "f a a l"
        ElseIf lbTel2.Text = "48" Or lbTel5.Text = "48" Then
            woord.Text = "t a a l"

        ElseIf lbTel2.Text = "52" Or lbTel5.Text = "52" Then
            ' Group 5x exists only in the second and third word blocks, and the matching sound
            ' blocks for lbTel5 and lbTel6 are the only ones with 5x files.
            woord.Text = "j a a r"
        ElseIf lbTel2.Text = "53" Or lbTel5.Text = "53" Then
            woord.Text = "d a a r"
        ElseIf lbTel2.Text = "54" Or lbTel5.Text = "54" Then
            woord.Text = "m a a r"
        ElseIf lbTel2.Text = "55" Or lbTel5.Text = "55" Then
            woord.Text = "r a a r"
        ElseIf lbTel2.Text = "56" Or lbTel5.Text = "56" Then
            woord.Text = "p a a r"
        ElseIf lbTel2.Text = "57" Or lbTel5.Text = "57" Then
            woord.Text = "v a a r"
        ElseIf lbTel2.Text = "58" Or lbTel5.Text = "58" Then
            woord.Text = "w a a r"
        End If


        ''****************'VIEL WIEL ZIEL DIEP LIEP ****************************************
        If lbTel3.Text = "2" Or lbTel6.Text = "2" Then
            ' Third word block, keyed on lbTel3 or lbTel6. It runs last, so any match here sets
            ' the final woord whatever the first two blocks chose. Its groups run from tens digit
            ' none through 5, like the second block.
            woord.Text = "v i e l"
        ElseIf lbTel3.Text = "3" Or lbTel6.Text = "3" Then
            woord.Text = "w i e l"
        ElseIf lbTel3.Text = "4" Or lbTel6.Text = "4" Then
            woord.Text = "z i e l"
        ElseIf lbTel3.Text = "5" Or lbTel6.Text = "5" Then
            woord.Text = "d i e p"
        ElseIf lbTel3.Text = "6" Or lbTel6.Text = "6" Then
            woord.Text = "l i e p"
        ElseIf lbTel3.Text = "7" Or lbTel6.Text = "7" Then
            woord.Text = "p i e p"
        ElseIf lbTel3.Text = "8" Or lbTel6.Text = "8" Then
            woord.Text = "r i e p"
            ''****************'LAAD NAAD ZAAD ROOD JOOD NOOD DOOD ****************************************
        ElseIf lbTel3.Text = "12" Or lbTel6.Text = "12" Then
            ' The ''**** header lines in this block sit inside the ElseIf chain. They only label
            ' the next group and do not end the chain, so the whole block still picks at most one
            ' word.
            woord.Text = "l a a d"
        ElseIf lbTel3.Text = "13" Or lbTel6.Text = "13" Then
            woord.Text = "n a a d"
        ElseIf lbTel3.Text = "14" Or lbTel6.Text = "14" Then
            woord.Text = "z a a d"
        ElseIf lbTel3.Text = "15" Or lbTel6.Text = "15" Then
            woord.Text = "r o o d"
        ElseIf lbTel3.Text = "16" Or lbTel6.Text = "16" Then
            woord.Text = "j o o d"
        ElseIf lbTel3.Text = "17" Or lbTel6.Text = "17" Then
            woord.Text = "n o o d"
        ElseIf lbTel3.Text = "18" Or lbTel6.Text = "18" Then
            woord.Text = "d o o d"


            ''****************'HOOG TOOG WOOG KOOK POOK ROOK LOOK***************************************
        ElseIf lbTel3.Text = "22" Or lbTel6.Text = "22" Then
            ' Group 2x here holds both -oog and -ook words. The group is defined by the code
            ' range, not by a shared ending.
            woord.Text = "h o o g"
        ElseIf lbTel3.Text = "23" Or lbTel6.Text = "23" Then
            woord.Text = "t o o g"
        ElseIf lbTel3.Text = "24" Or lbTel6.Text = "24" Then
            woord.Text = "w o o g"
        ElseIf lbTel3.Text = "25" Or lbTel6.Text = "25" Then
            woord.Text = "k o o k"
        ElseIf lbTel3.Text = "26" Or lbTel6.Text = "26" Then
            woord.Text = "p o o k"
        ElseIf lbTel3.Text = "27" Or lbTel6.Text = "27" Then
            woord.Text = "r o o k"
        ElseIf lbTel3.Text = "28" Or lbTel6.Text = "28" Then
            woord.Text = "l o o k"

            ''****************'MIEN TIEN ZIEN KIES LIES NIES VIES ***************************************
        ElseIf lbTel3.Text = "32" Or lbTel6.Text = "32" Then
            woord.Text = "m i e n"
        ElseIf lbTel3.Text = "33" Or lbTel6.Text = "33" Then
            woord.Text = "t i e n"
        ElseIf lbTel3.Text = "34" Or lbTel6.Text = "34" Then
            woord.Text = "z i e n"
        ElseIf lbTel3.Text = "35" Or lbTel6.Text = "35" Then
            woord.Text = "k i e s"
        ElseIf lbTel3.Text = "36" Or lbTel6.Text = "36" Then
            woord.Text = "l i e s"
        ElseIf lbTel3.Text = "37" Or lbTel6.Text = "37" Then
            woord.Text = "n i e s"
        ElseIf lbTel3.Text = "38" Or lbTel6.Text = "38" Then
            woord.Text = "v i e s"

            ''****************'TOON WOON ZOON ROOM BOOM LOOM ZOOM ***************************************
        ElseIf lbTel3.Text = "42" Or lbTel6.Text = "42" Then
            ' Group 4x. Example: lbTel6 = "46" gives "b o o m", and the lbTel6 sound block below
            ' pairs the same code with boom.mp3.
            woord.Text = "t o o n"
        ElseIf lbTel3.Text = "43" Or lbTel6.Text = "43" Then
            woord.Text = "w o o n"
        ElseIf lbTel3.Text = "44" Or lbTel6.Text = "44" Then
            woord.Text = "z o o n"
        ElseIf lbTel3.Text = "45" Or lbTel6.Text = "45" Then
            woord.Text = "r o o m"
        ElseIf lbTel3.Text = "46" Or lbTel6.Text = "46" Then
            woord.Text = "b o o m"
        ElseIf lbTel3.Text = "47" Or lbTel6.Text = "47" Then
            woord.Text = "l o o m"
        ElseIf lbTel3.Text = "48" Or lbTel6.Text = "48" Then
            woord.Text = "z o o m"

            ''****************'DOOS KOOS ROOS BOOT GOOT NOOT POOT ***************************************
        ElseIf lbTel3.Text = "52" Or lbTel6.Text = "52" Then
            ' Last group of the last word block. After this End If, woord is final for this tick.
            woord.Text = "d o o s"
        ElseIf lbTel3.Text = "53" Or lbTel6.Text = "53" Then
            woord.Text = "k o o s"
        ElseIf lbTel3.Text = "54" Or lbTel6.Text = "54" Then
            woord.Text = "r o o s"
        ElseIf lbTel3.Text = "55" Or lbTel6.Text = "55" Then
            woord.Text = "b o o t"
        ElseIf lbTel3.Text = "56" Or lbTel6.Text = "56" Then
            woord.Text = "g o o t"
        ElseIf lbTel3.Text = "57" Or lbTel6.Text = "57" Then
            woord.Text = "n o o t"
        ElseIf lbTel3.Text = "58" Or lbTel6.Text = "58" Then
            woord.Text = "p o o t"

        End If

        ''***********************************************************Geluiden****
        If lbTel4.Text = "2" Then
            ' The sound blocks key only on lbTel4, lbTel5 and lbTel6. lbTel1 to lbTel3 change the
            ' word but never audio.URL, which then keeps its earlier value. Each file name is the
            ' word from the same code with its spaces removed, taken from a fixed local folder.
            ' Example: lbTel4 = "13" shows "k a a s" and assigns kaas.mp3.
            audio.URL = "C:\Cyrono-cd\Geluiden\jaak.mp3"
        ElseIf lbTel4.Text = "3" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\kaak.mp3"
        ElseIf lbTel4.Text = "4" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\maak.mp3"
        ElseIf lbTel4.Text = "5" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\raak.mp3"
        ElseIf lbTel4.Text = "6" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\taak.mp3"
        ElseIf lbTel4.Text = "7" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\vaak.mp3"
        ElseIf lbTel4.Text = "8" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\zaak.mp3"
        ElseIf lbTel4.Text = "12" Then
            ' Unlike the word blocks, each test here checks a single label, so lbTel4 alone
            ' decides. A value with no branch leaves audio.URL untouched by this block.
            audio.URL = "C:\Cyrono-cd\Geluiden\gaas.mp3"
        ElseIf lbTel4.Text = "13" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\kaas.mp3"
        ElseIf lbTel4.Text = "14" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\maas.mp3"
        ElseIf lbTel4.Text = "15" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\raas.mp3"
        ElseIf lbTel4.Text = "16" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\baas.mp3"
        ElseIf lbTel4.Text = "17" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\vaas.mp3"
        ElseIf lbTel4.Text = "18" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\waas.mp3"

        ElseIf lbTel4.Text = "22" Then
            ' Same code grid as the first word block. Changing a code or word there needs the
            ' matching change here, or the sound and the shown word drift apart.
            audio.URL = "C:\Cyrono-cd\Geluiden\keer.mp3"
        ElseIf lbTel4.Text = "23" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\veer.mp3"
        ElseIf lbTel4.Text = "24" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\meer.mp3"
        ElseIf lbTel4.Text = "25" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\leer.mp3"
        ElseIf lbTel4.Text = "26" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\zeer.mp3"
        ElseIf lbTel4.Text = "27" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\beer.mp3"
        ElseIf lbTel4.Text = "28" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\weer.mp3"

        ElseIf lbTel4.Text = "32" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\keel.mp3"
        ElseIf lbTel4.Text = "33" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\veel.mp3"
        ElseIf lbTel4.Text = "34" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\meel.mp3"
        ElseIf lbTel4.Text = "35" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\geel.mp3"
        ElseIf lbTel4.Text = "36" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\zeel.mp3"
        ElseIf lbTel4.Text = "37" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\teel.mp3"
        ElseIf lbTel4.Text = "38" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\heel.mp3"

        ElseIf lbTel4.Text = "42" Then
            ' Group 4x is the last for lbTel4. There is no 5x group, just as in the first word
            ' block.
            audio.URL = "C:\Cyrono-cd\Geluiden\door.mp3"
        ElseIf lbTel4.Text = "43" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\foor.mp3"
        ElseIf lbTel4.Text = "44" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\hoor.mp3"
        ElseIf lbTel4.Text = "45" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\koor.mp3"
        ElseIf lbTel4.Text = "46" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\moor.mp3"
        ElseIf lbTel4.Text = "47" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\noor.mp3"
        ElseIf lbTel4.Text = "48" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\voor.mp3"
        End If
        ''**************************************************************Geluiden****

        ''***********************************************************Geluiden****
        If lbTel5.Text = "2" Then
            ' Second sound block. It runs after the first, so a code in lbTel5 replaces any file
            ' chosen from lbTel4. When only lbTel4 to lbTel6 hold codes, this order matches the
            ' word blocks, so the sound and the shown word come from the same label.
            audio.URL = "C:\Cyrono-cd\Geluiden\duur.mp3"
        ElseIf lbTel5.Text = "3" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\guur.mp3"
        ElseIf lbTel5.Text = "4" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\huur.mp3"
        ElseIf lbTel5.Text = "5" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\kuur.mp3"
        ElseIf lbTel5.Text = "6" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\muur.mp3"
        ElseIf lbTel5.Text = "7" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\vuur.mp3"
        ElseIf lbTel5.Text = "8" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\zuur.mp3"

        ElseIf lbTel5.Text = "12" Then
            ' Group 1x of lbTel5 pairs with the -ier words of the second word block. Each file
            ' name equals that word without spaces.
            audio.URL = "C:\Cyrono-cd\Geluiden\dier.mp3"
        ElseIf lbTel5.Text = "13" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\fier.mp3"
        ElseIf lbTel5.Text = "14" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\gier.mp3"
        ElseIf lbTel5.Text = "15" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\hier.mp3"
        ElseIf lbTel5.Text = "16" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\kier.mp3"
        ElseIf lbTel5.Text = "17" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\lier.mp3"
        ElseIf lbTel5.Text = "18" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\mier.mp3"

        ElseIf lbTel5.Text = "22" Then
            ' Group 2x: for example, "22" in lbTel5 shows "h a a g" and assigns haag.mp3.
            audio.URL = "C:\Cyrono-cd\Geluiden\haag.mp3"
        ElseIf lbTel5.Text = "23" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\daag.mp3"
        ElseIf lbTel5.Text = "24" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\maag.mp3"
        ElseIf lbTel5.Text = "25" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\laag.mp3"
        ElseIf lbTel5.Text = "26" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\zaag.mp3"
        ElseIf lbTel5.Text = "27" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\vaag.mp3"
        ElseIf lbTel5.Text = "28" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\waag.mp3"

        ElseIf lbTel5.Text = "32" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\giet.mp3"
        ElseIf lbTel5.Text = "33" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\liet.mp3"
        ElseIf lbTel5.Text = "34" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\miet.mp3"
        ElseIf lbTel5.Text = "35" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\niet.mp3"
        ElseIf lbTel5.Text = "36" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\piet.mp3"
        ElseIf lbTel5.Text = "37" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\riet.mp3"
        ElseIf lbTel5.Text = "38" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\ziet.mp3"

        ElseIf lbTel5.Text = "42" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\haal.mp3"
        ElseIf lbTel5.Text = "43" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\daal.mp3"
        ElseIf lbTel5.Text = "44" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\maal.mp3"
        ElseIf lbTel5.Text = "45" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\paal.mp3"
        ElseIf lbTel5.Text = "46" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\zaal.mp3"
        ElseIf lbTel5.Text = "47" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\faal.mp3"
        ElseIf lbTel5.Text = "48" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\taal.mp3"

        ElseIf lbTel5.Text = "52" Then
            ' Group 5x appears only for lbTel5 and lbTel6, mirroring the word blocks.
            audio.URL = "C:\Cyrono-cd\Geluiden\jaar.mp3"
        ElseIf lbTel5.Text = "53" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\daar.mp3"
        ElseIf lbTel5.Text = "54" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\maar.mp3"
        ElseIf lbTel5.Text = "55" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\raar.mp3"
        ElseIf lbTel5.Text = "56" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\paar.mp3"
        ElseIf lbTel5.Text = "57" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\vaar.mp3"
        ElseIf lbTel5.Text = "58" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\waar.mp3"
        End If
        ''*************************************************************************Geluiden****

        ''***********************************************************Geluiden****
        If lbTel6.Text = "2" Then
            ' Last sound block, so lbTel6 has the final say on audio.URL. Example: lbTel5 = "24"
            ' and lbTel6 = "46" give woord "b o o m" and boom.mp3, because both third blocks run
            ' after the second ones.
            audio.URL = "C:\Cyrono-cd\Geluiden\viel.mp3"
        ElseIf lbTel6.Text = "3" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\wiel.mp3"
        ElseIf lbTel6.Text = "4" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\ziel.mp3"
        ElseIf lbTel6.Text = "5" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\diep.mp3"
        ElseIf lbTel6.Text = "6" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\liep.mp3"
        ElseIf lbTel6.Text = "7" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\piep.mp3"
        ElseIf lbTel6.Text = "8" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\riep.mp3"


        ElseIf lbTel6.Text = "12" Then
            ' Group 1x of lbTel6 holds the -aad and -ood files, following the same code layout as
            ' its word block.
            audio.URL = "C:\Cyrono-cd\Geluiden\laad.mp3"
        ElseIf lbTel6.Text = "13" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\naad.mp3"
        ElseIf lbTel6.Text = "14" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\zaad.mp3"
        ElseIf lbTel6.Text = "15" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\rood.mp3"
        ElseIf lbTel6.Text = "16" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\jood.mp3"
        ElseIf lbTel6.Text = "17" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\nood.mp3"
        ElseIf lbTel6.Text = "18" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\dood.mp3"


        ElseIf lbTel6.Text = "22" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\hoog.mp3"
        ElseIf lbTel6.Text = "23" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\toog.mp3"
        ElseIf lbTel6.Text = "24" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\woog.mp3"
        ElseIf lbTel6.Text = "25" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\kook.mp3"
        ElseIf lbTel6.Text = "26" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\pook.mp3"
        ElseIf lbTel6.Text = "27" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\rook.mp3"
        ElseIf lbTel6.Text = "28" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\look.mp3"


        ElseIf lbTel6.Text = "32" Then
            ' Group 3x. If lbTel6 holds a code that only lbTel3 should hold, the word and the
            ' sound still match, since both the word and sound blocks read lbTel6.
            audio.URL = "C:\Cyrono-cd\Geluiden\mien.mp3"
        ElseIf lbTel6.Text = "33" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\tien.mp3"
        ElseIf lbTel6.Text = "34" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\zien.mp3"
        ElseIf lbTel6.Text = "35" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\kies.mp3"
        ElseIf lbTel6.Text = "36" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\lies.mp3"
        ElseIf lbTel6.Text = "37" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\nies.mp3"
        ElseIf lbTel6.Text = "38" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\vies.mp3"


        ElseIf lbTel6.Text = "42" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\toon.mp3"
        ElseIf lbTel6.Text = "43" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\woon.mp3"
        ElseIf lbTel6.Text = "44" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\zoon.mp3"
        ElseIf lbTel6.Text = "45" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\room.mp3"
        ElseIf lbTel6.Text = "46" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\boom.mp3"
        ElseIf lbTel6.Text = "47" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\loom.mp3"
        ElseIf lbTel6.Text = "48" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\zoom.mp3"


        ElseIf lbTel6.Text = "52" Then
            ' The handler ends after these assignments without setting Timer2000.Enabled again.
            ' Another tick comes only when other code on the form enables the timer.
            audio.URL = "C:\Cyrono-cd\Geluiden\doos.mp3"
        ElseIf lbTel6.Text = "53" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\koos.mp3"
        ElseIf lbTel6.Text = "54" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\roos.mp3"
        ElseIf lbTel6.Text = "55" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\boot.mp3"
        ElseIf lbTel6.Text = "56" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\goot.mp3"
        ElseIf lbTel6.Text = "57" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\noot.mp3"
        ElseIf lbTel6.Text = "58" Then
            audio.URL = "C:\Cyrono-cd\Geluiden\poot.mp3"

        End If
        ''*************************************************************************Geluiden****

    End Sub

End Class
