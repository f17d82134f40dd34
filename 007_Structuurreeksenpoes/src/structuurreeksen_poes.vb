' Runs one step of a word exercise each time Timer2000 fires. It stops the timer, hides the
' visible feedback pair and sets the prompt in raad0, then picks the word for woord and the
' recording for audio. Every choice comes from the Text of six counter labels, lbTel1 to lbTel6,
' which this handler reads but never changes, plus tbNaam for the pupil's name. The steps run in a
' fixed order: the prompt first, then three word tables for columns 1 to 3, then three sound
' tables for lbTel4 to lbTel6. Each later table can overwrite what an earlier one set. For
' example, with goed1 visible, lbTel4 at "45" and every other counter at "0", goed1 and raad1 are
' hidden, the player is shown, woord reads "p ij n" and audio loads pijn.mp3.
Option Strict On
Option Explicit On
Imports System.Data.SqlServerCe

Partial Public Class structuurreeksen_poes
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Runs when the round's delay ends. It hides whichever feedback and answer pair is showing,
    ''' then shows the word picked by the lbTel counters and loads its recording. The counters are
    ''' compared as text, so "2" matches but "02" or " 2" does not.
    ''' </summary>
    Private Sub Timer2000_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2000.Tick
        ' The timer is stopped before anything else, so each start gives exactly one tick. This
        ' handler runs again only after Timer2000 is enabled again.
        Timer2000.Enabled = False

        ' The three pairs reduce to this: goed1 is visible and at least one of lbTel4 to lbTel6 is
        ' not "0". A value other than "0" there selects the spoken variant, so the player is shown
        ' and the pupil is told to click the play triangle. And and Or do not short-circuit, so
        ' every Text is read even when goed1 is hidden. goed1 is tested first, so if goed1 and
        ' goed2 are both visible, only goed1 and raad1 are hidden on this tick.
        If (goed1.Visible And (lbTel4.Text <> "0")) Or (goed1.Visible And (lbTel5.Text <> "0")) Or (goed1.Visible And (lbTel6.Text <> "0")) Then
            ' goed1 and raad1 are always hidden together in this handler. Setting raad1 hidden
            ' when it already is has no further effect, so the pair ends up hidden whatever
            ' raad1's state was.
            goed1.Visible = False
            ' An unlisted value that is not "0", such as "9", or an empty Text in lbTel4 also
            ' reaches this branch. The player is then shown, but the sound tables below match
            ' nothing and audio.URL keeps the file it held before.
            raad1.Visible = False
            ' No branch of this handler hides audio again. Once shown, the player stays on screen
            ' through later ticks, including ticks that take the starting-letter branch below.
            audio.Visible = True
            ' With an empty tbNaam the prompt starts with the comma. The hyphens split the words
            ' into syllables and are part of the displayed text.
            raad0.Text = tbNaam.Text + ", klik  op  de  wit-te  drie-hoek."
        ElseIf (goed2.Visible And (lbTel4.Text <> "0")) Or (goed2.Visible And (lbTel5.Text <> "0")) Or (goed2.Visible And (lbTel6.Text <> "0")) Then
            ' This is the same rule for the second pair. It is reached only when the goed1 branch
            ' did not apply.
            goed2.Visible = False
            ' This branch runs, for example, when goed1 is hidden, goed2 is visible and lbTel5
            ' holds "23". goed2 and raad2 are hidden, the player appears, woord becomes "p e u l"
            ' and peul.mp3 is loaded further down.
            raad2.Visible = False
            audio.Visible = True
            ' The prompt is the same text as in the goed1 branch, so a change of wording has to be
            ' made in both places to keep the two pairs alike.
            raad0.Text = tbNaam.Text + ", klik  op  de  wit-te  drie-hoek."
        Else
            ' Here lbTel4 to lbTel6 are all "0", so the player keeps its current visibility and
            ' the pupil is asked to pick the starting letter instead. If neither goed1 nor goed2
            ' is visible, nothing is hidden and raad0 keeps its text.
            If (goed1.Visible) Then
                ' In this branch lbTel4 to lbTel6 are all "0", so none of the three sound tables
                ' matches and audio.URL keeps its earlier file. Only the word tables driven by
                ' lbTel1 to lbTel3 change what is shown.
                goed1.Visible = False
                raad1.Visible = False
                ' Here the name comes last, while the spoken prompt puts it first. With an empty
                ' tbNaam this text ends in a comma, two spaces and "!".
                raad0.Text = "be-kijk het woord goed en klik dan op de juis-te be-gin-let-ter, " + tbNaam.Text + " !"
            ElseIf (goed2.Visible) Then
                ' goed2 is checked only when goed1 is hidden, in the same order as the spoken
                ' branches above.
                goed2.Visible = False
                raad2.Visible = False
                ' The prompt is the same as in the goed1 case. raad0 is the one instruction label
                ' for both pairs, while raad1 and raad2 are hidden together with goed1 and goed2
                ' respectively.
                raad0.Text = "be-kijk het woord goed en klik dan op de juis-te be-gin-let-ter, " + tbNaam.Text + " !"
            End If

        End If

        'kolom 1
        If (lbTel1.Text = "2" Or lbTel4.Text = "2") Then
            ' A code has two parts. The tens digit picks one of seven rhyme series (0 to 6), and
            ' the units digit 2 to 8 picks the word within that series. For example, "34" is
            ' series 3, third word, "r u i l". A code matches whether it is in lbTel1 or in
            ' lbTel4. Values outside 2-8, 12-18, and so on up to 62-68, such as "0", "1", "9" or
            ' "10", match nothing and leave woord.Text as it was. Letters are separated by single
            ' spaces, and "ij" is kept together as one unit.
            woord.Text = "d o e l"
        ElseIf (lbTel1.Text = "3" Or lbTel4.Text = "3") Then
            ' In column 1 each series keeps the same ending and only the first letter changes.
            ' Units 2 to 8 of series 0 give doel, joel, koel, poel, woel, voel and roel, which
            ' fits the prompt asking for the starting letter.
            woord.Text = "j o e l"
        ElseIf (lbTel1.Text = "4" Or lbTel4.Text = "4") Then
            woord.Text = "k o e l"
        ElseIf (lbTel1.Text = "5" Or lbTel4.Text = "5") Then
            woord.Text = "p o e l"
        ElseIf (lbTel1.Text = "6" Or lbTel4.Text = "6") Then
            woord.Text = "w o e l"
        ElseIf (lbTel1.Text = "7" Or lbTel4.Text = "7") Then
            woord.Text = "v o e l"
        ElseIf (lbTel1.Text = "8" Or lbTel4.Text = "8") Then
            woord.Text = "r o e l"

        ElseIf (lbTel1.Text = "12" Or lbTel4.Text = "12") Then
            ' Code "12" splits into tens 1 and units 2, so it is the first word of series 1. Every
            ' word in that series ends in "oen".
            woord.Text = "d o e n"
        ElseIf (lbTel1.Text = "13" Or lbTel4.Text = "13") Then
            woord.Text = "h o e n"
        ElseIf (lbTel1.Text = "14" Or lbTel4.Text = "14") Then
            woord.Text = "k o e n"
        ElseIf (lbTel1.Text = "15" Or lbTel4.Text = "15") Then
            woord.Text = "p o e n"
        ElseIf (lbTel1.Text = "16" Or lbTel4.Text = "16") Then
            woord.Text = "z o e n"
        ElseIf (lbTel1.Text = "17" Or lbTel4.Text = "17") Then
            woord.Text = "t o e n"
        ElseIf (lbTel1.Text = "18" Or lbTel4.Text = "18") Then
            woord.Text = "n o e n"

        ElseIf (lbTel1.Text = "22" Or lbTel4.Text = "22") Then
            ' Series 2 of column 1 moves from the "oe" vowel of series 0 and 1 to "ui", and all
            ' its words end in "uik".
            woord.Text = "d u i k"
        ElseIf (lbTel1.Text = "23" Or lbTel4.Text = "23") Then
            woord.Text = "f u i k"
        ElseIf (lbTel1.Text = "24" Or lbTel4.Text = "24") Then
            woord.Text = "r u i k"
        ElseIf (lbTel1.Text = "25" Or lbTel4.Text = "25") Then
            woord.Text = "h u i k"
        ElseIf (lbTel1.Text = "26" Or lbTel4.Text = "26") Then
            woord.Text = "d u i k"
        ElseIf (lbTel1.Text = "27" Or lbTel4.Text = "27") Then
            woord.Text = "l u i k"
        ElseIf (lbTel1.Text = "28" Or lbTel4.Text = "28") Then
            woord.Text = "p u i k"

        ElseIf (lbTel1.Text = "32" Or lbTel4.Text = "32") Then
            ' Series 3 keeps "ui" but ends in "l". Code "38" is its last word, "t u i l".
            woord.Text = "k u i l"
        ElseIf (lbTel1.Text = "33" Or lbTel4.Text = "33") Then
            woord.Text = "v u i l"
        ElseIf (lbTel1.Text = "34" Or lbTel4.Text = "34") Then
            woord.Text = "r u i l"
        ElseIf (lbTel1.Text = "35" Or lbTel4.Text = "35") Then
            woord.Text = "h u i l"
        ElseIf (lbTel1.Text = "36" Or lbTel4.Text = "36") Then
            woord.Text = "m u i l"
        ElseIf (lbTel1.Text = "37" Or lbTel4.Text = "37") Then
            woord.Text = "z u i l"
        ElseIf (lbTel1.Text = "38" Or lbTel4.Text = "38") Then
            woord.Text = "t u i l"

        ElseIf (lbTel1.Text = "42" Or lbTel4.Text = "42") Then
            ' Series 4 is the "ijn" series. Code "42" gives "m ij n", which is three display units
            ' although the word has four letters.
            woord.Text = "m ij n"
        ElseIf (lbTel1.Text = "43" Or lbTel4.Text = "43") Then
            woord.Text = "l ij n"
        ElseIf (lbTel1.Text = "44" Or lbTel4.Text = "44") Then
            woord.Text = "r ij n"
        ElseIf (lbTel1.Text = "45" Or lbTel4.Text = "45") Then
            woord.Text = "p ij n"
        ElseIf (lbTel1.Text = "46" Or lbTel4.Text = "46") Then
            woord.Text = "z ij n"
        ElseIf (lbTel1.Text = "47" Or lbTel4.Text = "47") Then
            woord.Text = "w ij n"
        ElseIf (lbTel1.Text = "48" Or lbTel4.Text = "48") Then
            woord.Text = "d ij n"

        ElseIf (lbTel1.Text = "52" Or lbTel4.Text = "52") Then
            ' Series 5 goes back to "oe" and ends in "r", running from code "52" to code "58".
            woord.Text = "l o e r"
        ElseIf (lbTel1.Text = "53" Or lbTel4.Text = "53") Then
            woord.Text = "m o e r"
        ElseIf (lbTel1.Text = "54" Or lbTel4.Text = "54") Then
            woord.Text = "k o e r"
        ElseIf (lbTel1.Text = "55" Or lbTel4.Text = "55") Then
            woord.Text = "h o e r"
        ElseIf (lbTel1.Text = "56" Or lbTel4.Text = "56") Then
            woord.Text = "t o e r"
        ElseIf (lbTel1.Text = "57" Or lbTel4.Text = "57") Then
            woord.Text = "v o e r"
        ElseIf (lbTel1.Text = "58" Or lbTel4.Text = "58") Then
            woord.Text = "r o e r"

        ElseIf (lbTel1.Text = "62" Or lbTel4.Text = "62") Then
            ' Series 6 ends in "oet" and starts at "62", so a counter at "61" or "60" matches no
            ' branch in column 1.
            woord.Text = "d o e t"
        ElseIf (lbTel1.Text = "63" Or lbTel4.Text = "63") Then
            woord.Text = "m o e t"
        ElseIf (lbTel1.Text = "64" Or lbTel4.Text = "64") Then
            woord.Text = "t o e t"
        ElseIf (lbTel1.Text = "65" Or lbTel4.Text = "65") Then
            woord.Text = "z o e t"
        ElseIf (lbTel1.Text = "66" Or lbTel4.Text = "66") Then
            woord.Text = "d o e t"
        ElseIf (lbTel1.Text = "67" Or lbTel4.Text = "67") Then
            woord.Text = "v o e t"
        ElseIf (lbTel1.Text = "68" Or lbTel4.Text = "68") Then
            woord.Text = "r o e t"
        End If

        'kolom 2
        If (lbTel2.Text = "2" Or lbTel5.Text = "2") Then
            ' The three column blocks run one after another with no Else between them, so a later
            ' match overwrites woord.Text. If counters in more than one column hold a listed code,
            ' column 3 wins over column 2, and column 2 wins over column 1.
            woord.Text = "k u i s"
        ElseIf (lbTel2.Text = "3" Or lbTel5.Text = "3") Then
            ' As a trace, suppose lbTel1 holds "5" and lbTel2 holds "3". Column 1 first writes "p
            ' o e l", and column 2 then overwrites it with "l u i s".
            woord.Text = "l u i s"
        ElseIf (lbTel2.Text = "4" Or lbTel5.Text = "4") Then
            woord.Text = "r u i s"
        ElseIf (lbTel2.Text = "5" Or lbTel5.Text = "5") Then
            woord.Text = "h u i s"
        ElseIf (lbTel2.Text = "6" Or lbTel5.Text = "6") Then
            woord.Text = "m u i s"
        ElseIf (lbTel2.Text = "7" Or lbTel5.Text = "7") Then
            woord.Text = "s u i s"
        ElseIf (lbTel2.Text = "8" Or lbTel5.Text = "8") Then
            woord.Text = "b u i s"

        ElseIf (lbTel2.Text = "12" Or lbTel5.Text = "12") Then
            ' Series 1 of column 2 ends in "uit" throughout. Code "15" gives "p u i t".
            woord.Text = "k u i t"
        ElseIf (lbTel2.Text = "13" Or lbTel5.Text = "13") Then
            woord.Text = "l u i t"
        ElseIf (lbTel2.Text = "14" Or lbTel5.Text = "14") Then
            woord.Text = "r u i t"
        ElseIf (lbTel2.Text = "15" Or lbTel5.Text = "15") Then
            woord.Text = "p u i t"
        ElseIf (lbTel2.Text = "16" Or lbTel5.Text = "16") Then
            woord.Text = "t u i t"
        ElseIf (lbTel2.Text = "17" Or lbTel5.Text = "17") Then
            woord.Text = "g u i t"
        ElseIf (lbTel2.Text = "18" Or lbTel5.Text = "18") Then
            woord.Text = "d u i t"

        ElseIf (lbTel2.Text = "22" Or lbTel5.Text = "22") Then
            ' From series 2 on, column 2 series change their ending part-way. Codes 22 to 24 end
            ' in "eul" and 25 to 28 in "eur", so not every word in the series rhymes with the
            ' others.
            woord.Text = "g e u l"
        ElseIf (lbTel2.Text = "23" Or lbTel5.Text = "23") Then
            woord.Text = "p e u l"
        ElseIf (lbTel2.Text = "24" Or lbTel5.Text = "24") Then
            woord.Text = "z e u l"
        ElseIf (lbTel2.Text = "25" Or lbTel5.Text = "25") Then
            woord.Text = "g e u r"
        ElseIf (lbTel2.Text = "26" Or lbTel5.Text = "26") Then
            woord.Text = "d e u r"
        ElseIf (lbTel2.Text = "27" Or lbTel5.Text = "27") Then
            woord.Text = "z e u r"
        ElseIf (lbTel2.Text = "28" Or lbTel5.Text = "28") Then
            woord.Text = "l e u r"

        ElseIf (lbTel2.Text = "32" Or lbTel5.Text = "32") Then
            ' Series 3 splits the same way. Codes 32 to 34 end in "ijl" and 35 to 38 end in "ijs".
            woord.Text = "m ij l"
        ElseIf (lbTel2.Text = "33" Or lbTel5.Text = "33") Then
            woord.Text = "n ij l"
        ElseIf (lbTel2.Text = "34" Or lbTel5.Text = "34") Then
            woord.Text = "p ij l"
        ElseIf (lbTel2.Text = "35" Or lbTel5.Text = "35") Then
            woord.Text = "g ij s"
        ElseIf (lbTel2.Text = "36" Or lbTel5.Text = "36") Then
            woord.Text = "h ij s"
        ElseIf (lbTel2.Text = "37" Or lbTel5.Text = "37") Then
            woord.Text = "s ij s"
        ElseIf (lbTel2.Text = "38" Or lbTel5.Text = "38") Then
            woord.Text = "w ij s"

        ElseIf (lbTel2.Text = "42" Or lbTel5.Text = "42") Then
            ' Series 4 splits between "oef" at codes 42 to 44 and "oep" at 45 to 48.
            woord.Text = "h o e f"
        ElseIf (lbTel2.Text = "43" Or lbTel5.Text = "43") Then
            woord.Text = "p o e f"
        ElseIf (lbTel2.Text = "44" Or lbTel5.Text = "44") Then
            woord.Text = "z o e f"
        ElseIf (lbTel2.Text = "45" Or lbTel5.Text = "45") Then
            woord.Text = "j o e p"
        ElseIf (lbTel2.Text = "46" Or lbTel5.Text = "46") Then
            woord.Text = "r o e p"
        ElseIf (lbTel2.Text = "47" Or lbTel5.Text = "47") Then
            woord.Text = "p o e p"
        ElseIf (lbTel2.Text = "48" Or lbTel5.Text = "48") Then
            woord.Text = "s o e p"

        ElseIf (lbTel2.Text = "52" Or lbTel5.Text = "52") Then
            ' Series 5 keeps the vowel "ou". It ends in "w" for codes 52 to 54 and in "t" for 55
            ' to 58.
            woord.Text = "m o u w"
        ElseIf (lbTel2.Text = "53" Or lbTel5.Text = "53") Then
            woord.Text = "t o u w"
        ElseIf (lbTel2.Text = "54" Or lbTel5.Text = "54") Then
            woord.Text = "v o u w"
        ElseIf (lbTel2.Text = "55" Or lbTel5.Text = "55") Then
            woord.Text = "b o u t"
        ElseIf (lbTel2.Text = "56" Or lbTel5.Text = "56") Then
            woord.Text = "f o u t"
        ElseIf (lbTel2.Text = "57" Or lbTel5.Text = "57") Then
            woord.Text = "h o u t"
        ElseIf (lbTel2.Text = "58" Or lbTel5.Text = "58") Then
            woord.Text = "z o u t"

        ElseIf (lbTel2.Text = "62" Or lbTel5.Text = "62") Then
            ' Series 6 uses "au", with "auw" at codes 62 to 66 and "aus" at 67 and 68.
            woord.Text = "d a u w"
        ElseIf (lbTel2.Text = "63" Or lbTel5.Text = "63") Then
            woord.Text = "n a u w"
        ElseIf (lbTel2.Text = "64" Or lbTel5.Text = "64") Then
            woord.Text = "r a u w"
        ElseIf (lbTel2.Text = "65" Or lbTel5.Text = "65") Then
            woord.Text = "p a u w"
        ElseIf (lbTel2.Text = "66" Or lbTel5.Text = "66") Then
            woord.Text = "g a u w"
        ElseIf (lbTel2.Text = "67" Or lbTel5.Text = "67") Then
            woord.Text = "p a u s"
        ElseIf (lbTel2.Text = "68" Or lbTel5.Text = "68") Then
            woord.Text = "s a u s"
        End If

        'kolom 3
        If (lbTel3.Text = "2" Or lbTel6.Text = "2") Then
            ' The codes follow the same layout as column 1. For example, "45" here gives "d ij k"
            ' and "62" gives "r ij m".
            woord.Text = "h o e k"
        ElseIf (lbTel3.Text = "3" Or lbTel6.Text = "3") Then
            ' Column 3 series 0 splits into "oek" at codes 2 to 5 and "oeg" at codes 6 to 8.
            woord.Text = "d o e k"
        ElseIf (lbTel3.Text = "4" Or lbTel6.Text = "4") Then
            woord.Text = "z o e k"
        ElseIf (lbTel3.Text = "5" Or lbTel6.Text = "5") Then
            woord.Text = "k o e k"
        ElseIf (lbTel3.Text = "6" Or lbTel6.Text = "6") Then
            woord.Text = "b o e g"
        ElseIf (lbTel3.Text = "7" Or lbTel6.Text = "7") Then
            woord.Text = "j o e g"
        ElseIf (lbTel3.Text = "8" Or lbTel6.Text = "8") Then
            woord.Text = "v o e g"

        ElseIf (lbTel3.Text = "12" Or lbTel6.Text = "12") Then
            ' Series 1 holds "eug" at codes 12 to 14 and "euk" at 15 to 18.
            woord.Text = "h e u g"
        ElseIf (lbTel3.Text = "13" Or lbTel6.Text = "13") Then
            woord.Text = "t e u g"
        ElseIf (lbTel3.Text = "14" Or lbTel6.Text = "14") Then
            woord.Text = "z e u g"
        ElseIf (lbTel3.Text = "15" Or lbTel6.Text = "15") Then
            woord.Text = "b e u k"
        ElseIf (lbTel3.Text = "16" Or lbTel6.Text = "16") Then
            woord.Text = "d e u k"
        ElseIf (lbTel3.Text = "17" Or lbTel6.Text = "17") Then
            woord.Text = "j e u k"
        ElseIf (lbTel3.Text = "18" Or lbTel6.Text = "18") Then
            woord.Text = "l e u k"

        ElseIf (lbTel3.Text = "22" Or lbTel6.Text = "22") Then
            ' Series 2 holds "oem" at codes 22 to 25 and "oed" at 26 to 28.
            woord.Text = "d o e m"
        ElseIf (lbTel3.Text = "23" Or lbTel6.Text = "23") Then
            woord.Text = "n o e m"
        ElseIf (lbTel3.Text = "24" Or lbTel6.Text = "24") Then
            woord.Text = "r o e m"
        ElseIf (lbTel3.Text = "25" Or lbTel6.Text = "25") Then
            woord.Text = "z o e m"
        ElseIf (lbTel3.Text = "26" Or lbTel6.Text = "26") Then
            woord.Text = "g o e d"
        ElseIf (lbTel3.Text = "27" Or lbTel6.Text = "27") Then
            woord.Text = "h o e d"
        ElseIf (lbTel3.Text = "28" Or lbTel6.Text = "28") Then
            woord.Text = "m o e d"

        ElseIf (lbTel3.Text = "32" Or lbTel6.Text = "32") Then
            ' Series 3 holds "uif" at codes 32 to 34 and "uig" at 35 to 38.
            woord.Text = "f u i f"
        ElseIf (lbTel3.Text = "33" Or lbTel6.Text = "33") Then
            woord.Text = "k u i f"
        ElseIf (lbTel3.Text = "34" Or lbTel6.Text = "34") Then
            woord.Text = "w u i f"
        ElseIf (lbTel3.Text = "35" Or lbTel6.Text = "35") Then
            woord.Text = "b u i g"
        ElseIf (lbTel3.Text = "36" Or lbTel6.Text = "36") Then
            woord.Text = "r u i g"
        ElseIf (lbTel3.Text = "37" Or lbTel6.Text = "37") Then
            woord.Text = "t u i g"
        ElseIf (lbTel3.Text = "38" Or lbTel6.Text = "38") Then
            woord.Text = "z u i g"

        ElseIf (lbTel3.Text = "42" Or lbTel6.Text = "42") Then
            ' Series 4 holds "ijf" at codes 42 to 44 and "ijk" at 45 to 48.
            woord.Text = "w ij f"
        ElseIf (lbTel3.Text = "43" Or lbTel6.Text = "43") Then
            woord.Text = "k ij f"
        ElseIf (lbTel3.Text = "44" Or lbTel6.Text = "44") Then
            woord.Text = "l ij f"
        ElseIf (lbTel3.Text = "45" Or lbTel6.Text = "45") Then
            woord.Text = "d ij k"
        ElseIf (lbTel3.Text = "46" Or lbTel6.Text = "46") Then
            woord.Text = "r ij k"
        ElseIf (lbTel3.Text = "47" Or lbTel6.Text = "47") Then
            woord.Text = "l ij k"
        ElseIf (lbTel3.Text = "48" Or lbTel6.Text = "48") Then
            woord.Text = "w ij k"

        ElseIf (lbTel3.Text = "52" Or lbTel6.Text = "52") Then
            ' Series 5 holds "eus" at codes 52 to 56 and "eut" at 57 and 58.
            woord.Text = "g e u s"
        ElseIf (lbTel3.Text = "53" Or lbTel6.Text = "53") Then
            woord.Text = "k e u s"
        ElseIf (lbTel3.Text = "54" Or lbTel6.Text = "54") Then
            woord.Text = "l e u s"
        ElseIf (lbTel3.Text = "55" Or lbTel6.Text = "55") Then
            woord.Text = "n e u s"
        ElseIf (lbTel3.Text = "56" Or lbTel6.Text = "56") Then
            woord.Text = "r e u s"
        ElseIf (lbTel3.Text = "57" Or lbTel6.Text = "57") Then
            woord.Text = "g e u t"
        ElseIf (lbTel3.Text = "58" Or lbTel6.Text = "58") Then
            woord.Text = "t e u t"

        ElseIf (lbTel3.Text = "62" Or lbTel6.Text = "62") Then
            ' Series 6 holds "ijm" at codes 62 and 63 and "ijd" at 64 to 68. Code "68" gives "w ij
            ' d", the last entry in any word table.
            woord.Text = "r ij m"
        ElseIf (lbTel3.Text = "63" Or lbTel6.Text = "63") Then
            woord.Text = "t ij m"
        ElseIf (lbTel3.Text = "64" Or lbTel6.Text = "64") Then
            woord.Text = "l ij d"
        ElseIf (lbTel3.Text = "65" Or lbTel6.Text = "65") Then
            woord.Text = "n ij d"
        ElseIf (lbTel3.Text = "66" Or lbTel6.Text = "66") Then
            woord.Text = "r ij d"
        ElseIf (lbTel3.Text = "67" Or lbTel6.Text = "67") Then
            woord.Text = "t ij d"
        ElseIf (lbTel3.Text = "68" Or lbTel6.Text = "68") Then
            woord.Text = "w ij d"
        End If


        'kolom 1
        If (lbTel4.Text = "2") Then
            ' The sound is chosen from lbTel4 to lbTel6 only. A code held only in lbTel1 to lbTel3
            ' changes woord.Text but leaves audio.URL on its previous file. The file name is the
            ' shown word with the spaces removed: "m ij n" plays mijn.mp3. A word changed in the
            ' tables above needs the matching file name changed here too, or the pupil hears a
            ' different word than the one shown. Assigning URL makes the Windows Media Player
            ' control load that file from this absolute path.
            audio.URL = "C:\Cyrono-cd\Geluiden\doel.mp3"
        ElseIf (lbTel4.Text = "3") Then
            ' Code "3" in lbTel4 loads joel.mp3, which matches the "j o e l" that the column 1
            ' word table shows for the same code.
            audio.URL = "C:\Cyrono-cd\Geluiden\joel.mp3"
        ElseIf (lbTel4.Text = "4") Then
            audio.URL = "C:\Cyrono-cd\Geluiden\koel.mp3"
        ElseIf (lbTel4.Text = "5") Then
            audio.URL = "C:\Cyrono-cd\Geluiden\poel.mp3"
        ElseIf (lbTel4.Text = "6") Then
            audio.URL = "C:\Cyrono-cd\Geluiden\woel.mp3"
        ElseIf (lbTel4.Text = "7") Then
            audio.URL = "C:\Cyrono-cd\Geluiden\voel.mp3"
        ElseIf (lbTel4.Text = "8") Then
            audio.URL = "C:\Cyrono-cd\Geluiden\roel.mp3"

        ElseIf (lbTel4.Text = "12") Then
            ' The series 1 files follow the same pattern: "12" loads doen.mp3 to match "d o e n".
            audio.URL = "C:\Cyrono-cd\Geluiden\doen.mp3"
        ElseIf (lbTel4.Text = "13") Then
            audio.URL = "C:\Cyrono-cd\Geluiden\hoen.mp3"
        ElseIf (lbTel4.Text = "14") Then
            audio.URL = "C:\Cyrono-cd\Geluiden\koen.mp3"
        ElseIf (lbTel4.Text = "15") Then
            audio.URL = "C:\Cyrono-cd\Geluiden\poen.mp3"
        ElseIf (lbTel4.Text = "16") Then
            audio.URL = "C:\Cyrono-cd\Geluiden\zoen.mp3"
        ElseIf (lbTel4.Text = "17") Then
            audio.URL = "C:\Cyrono-cd\Geluiden\toen.mp3"
        ElseIf (lbTel4.Text = "18") Then
            audio.URL = "C:\Cyrono-cd\Geluiden\noen.mp3"

        ElseIf (lbTel4.Text = "22") Then
            audio.URL = "C:\Cyrono-cd\Geluiden\duik.mp3"
        ElseIf (lbTel4.Text = "23") Then
            audio.URL = "C:\Cyrono-cd\Geluiden\fuik.mp3"
        ElseIf (lbTel4.Text = "24") Then
            audio.URL = "C:\Cyrono-cd\Geluiden\ruik.mp3"
        ElseIf (lbTel4.Text = "25") Then
            audio.URL = "C:\Cyrono-cd\Geluiden\huik.mp3"
        ElseIf (lbTel4.Text = "26") Then
            audio.URL = "C:\Cyrono-cd\Geluiden\duik.mp3"
        ElseIf (lbTel4.Text = "27") Then
            audio.URL = "C:\Cyrono-cd\Geluiden\luik.mp3"
        ElseIf (lbTel4.Text = "28") Then
            audio.URL = "C:\Cyrono-cd\Geluiden\puik.mp3"

        ElseIf (lbTel4.Text = "32") Then
            audio.URL = "C:\Cyrono-cd\Geluiden\kuil.mp3"
        ElseIf (lbTel4.Text = "33") Then
            audio.URL = "C:\Cyrono-cd\Geluiden\vuil.mp3"
        ElseIf (lbTel4.Text = "34") Then
            audio.URL = "C:\Cyrono-cd\Geluiden\ruil.mp3"
        ElseIf (lbTel4.Text = "35") Then
            audio.URL = "C:\Cyrono-cd\Geluiden\huil.mp3"
        ElseIf (lbTel4.Text = "36") Then
            audio.URL = "C:\Cyrono-cd\Geluiden\muil.mp3"
        ElseIf (lbTel4.Text = "37") Then
            audio.URL = "C:\Cyrono-cd\Geluiden\zuil.mp3"
        ElseIf (lbTel4.Text = "38") Then
            audio.URL = "C:\Cyrono-cd\Geluiden\tuil.mp3"

        ElseIf (lbTel4.Text = "42") Then
            ' In the same way, "46", shown as "z ij n", loads zijn.mp3. The file name joins the
            ' display units without their spaces.
            audio.URL = "C:\Cyrono-cd\Geluiden\mijn.mp3"
        ElseIf (lbTel4.Text = "43") Then
            audio.URL = "C:\Cyrono-cd\Geluiden\lijn.mp3"
        ElseIf (lbTel4.Text = "44") Then
            audio.URL = "C:\Cyrono-cd\Geluiden\rijn.mp3"
        ElseIf (lbTel4.Text = "45") Then
            audio.URL = "C:\Cyrono-cd\Geluiden\pijn.mp3"
        ElseIf (lbTel4.Text = "46") Then
            audio.URL = "C:\Cyrono-cd\Geluiden\zijn.mp3"
        ElseIf (lbTel4.Text = "47") Then
            audio.URL = "C:\Cyrono-cd\Geluiden\wijn.mp3"
        ElseIf (lbTel4.Text = "48") Then
            audio.URL = "C:\Cyrono-cd\Geluiden\dijn.mp3"

        ElseIf (lbTel4.Text = "52") Then
            ' "52" loads loer.mp3, the first of the series 5 files, and each following code takes
            ' the next word of the "oer" series.
            audio.URL = "C:\Cyrono-cd\Geluiden\loer.mp3"
        ElseIf (lbTel4.Text = "53") Then
            audio.URL = "C:\Cyrono-cd\Geluiden\moer.mp3"
        ElseIf (lbTel4.Text = "54") Then
            audio.URL = "C:\Cyrono-cd\Geluiden\koer.mp3"
        ElseIf (lbTel4.Text = "55") Then
            audio.URL = "C:\Cyrono-cd\Geluiden\hoer.mp3"
        ElseIf (lbTel4.Text = "56") Then
            audio.URL = "C:\Cyrono-cd\Geluiden\toer.mp3"
        ElseIf (lbTel4.Text = "57") Then
            audio.URL = "C:\Cyrono-cd\Geluiden\voer.mp3"
        ElseIf (lbTel4.Text = "58") Then
            audio.URL = "C:\Cyrono-cd\Geluiden\roer.mp3"

        ElseIf (lbTel4.Text = "62") Then
            ' Series 6 runs up to "68" with roet.mp3. A higher code such as "69" matches nothing
            ' here.
            audio.URL = "C:\Cyrono-cd\Geluiden\doet.mp3"
        ElseIf (lbTel4.Text = "63") Then
            audio.URL = "C:\Cyrono-cd\Geluiden\moet.mp3"
        ElseIf (lbTel4.Text = "64") Then
            audio.URL = "C:\Cyrono-cd\Geluiden\toet.mp3"
        ElseIf (lbTel4.Text = "65") Then
            audio.URL = "C:\Cyrono-cd\Geluiden\zoet.mp3"
        ElseIf (lbTel4.Text = "66") Then
            audio.URL = "C:\Cyrono-cd\Geluiden\doet.mp3"
        ElseIf (lbTel4.Text = "67") Then
            audio.URL = "C:\Cyrono-cd\Geluiden\voet.mp3"
        ElseIf (lbTel4.Text = "68") Then
            audio.URL = "C:\Cyrono-cd\Geluiden\roet.mp3"
        End If

        'kolom 2
        If (lbTel5.Text = "2") Then
            ' These are separate If blocks, as with the words. When lbTel4 and lbTel5 both hold
            ' listed codes, the column 2 file replaces the column 1 file.
            audio.URL = "C:\Cyrono-cd\Geluiden\kuis.mp3"
        ElseIf (lbTel5.Text = "3") Then
            ' As a trace, suppose lbTel4 holds "14" and lbTel5 holds "3". The column 1 block sets
            ' koen.mp3 and this block then replaces it with luis.mp3, while the word tables show
            ' "l u i s". Word and sound agree because both kinds of table let column 2 override
            ' column 1.
            audio.URL = "C:\Cyrono-cd\Geluiden\luis.mp3"
        ElseIf (lbTel5.Text = "4") Then
            audio.URL = "C:\Cyrono-cd\Geluiden\ruis.mp3"
        ElseIf (lbTel5.Text = "5") Then
            audio.URL = "C:\Cyrono-cd\Geluiden\huis.mp3"
        ElseIf (lbTel5.Text = "6") Then
            audio.URL = "C:\Cyrono-cd\Geluiden\muis.mp3"
        ElseIf (lbTel5.Text = "7") Then
            audio.URL = "C:\Cyrono-cd\Geluiden\suis.mp3"
        ElseIf (lbTel5.Text = "8") Then
            audio.URL = "C:\Cyrono-cd\Geluiden\buis.mp3"

        ElseIf (lbTel5.Text = "12") Then
            audio.URL = "C:\Cyrono-cd\Geluiden\kuit.mp3"
        ElseIf (lbTel5.Text = "13") Then
            audio.URL = "C:\Cyrono-cd\Geluiden\luit.mp3"
        ElseIf (lbTel5.Text = "14") Then
            audio.URL = "C:\Cyrono-cd\Geluiden\ruit.mp3"
        ElseIf (lbTel5.Text = "15") Then
            audio.URL = "C:\Cyrono-cd\Geluiden\puit.mp3"
        ElseIf (lbTel5.Text = "16") Then
            audio.URL = "C:\Cyrono-cd\Geluiden\tuit.mp3"
        ElseIf (lbTel5.Text = "17") Then
            audio.URL = "C:\Cyrono-cd\Geluiden\guit.mp3"
        ElseIf (lbTel5.Text = "18") Then
            audio.URL = "C:\Cyrono-cd\Geluiden\duit.mp3"

        ElseIf (lbTel5.Text = "22") Then
            ' The series 2 files follow the split endings of the word table: geul.mp3 for "22" and
            ' geur.mp3 from "25".
            audio.URL = "C:\Cyrono-cd\Geluiden\geul.mp3"
        ElseIf (lbTel5.Text = "23") Then
            audio.URL = "C:\Cyrono-cd\Geluiden\peul.mp3"
        ElseIf (lbTel5.Text = "24") Then
            audio.URL = "C:\Cyrono-cd\Geluiden\zeul.mp3"
        ElseIf (lbTel5.Text = "25") Then
            audio.URL = "C:\Cyrono-cd\Geluiden\geur.mp3"
        ElseIf (lbTel5.Text = "26") Then
            audio.URL = "C:\Cyrono-cd\Geluiden\deur.mp3"
        ElseIf (lbTel5.Text = "27") Then
            audio.URL = "C:\Cyrono-cd\Geluiden\zeur.mp3"
        ElseIf (lbTel5.Text = "28") Then
            audio.URL = "C:\Cyrono-cd\Geluiden\leur.mp3"

        ElseIf (lbTel5.Text = "32") Then
            ' Series 3 loads mijl.mp3 at "32" through pijl.mp3 at "34", then the "ijs" files from
            ' "35" on.
            audio.URL = "C:\Cyrono-cd\Geluiden\mijl.mp3"
        ElseIf (lbTel5.Text = "33") Then
            audio.URL = "C:\Cyrono-cd\Geluiden\nijl.mp3"
        ElseIf (lbTel5.Text = "34") Then
            audio.URL = "C:\Cyrono-cd\Geluiden\pijl.mp3"
        ElseIf (lbTel5.Text = "35") Then
            audio.URL = "C:\Cyrono-cd\Geluiden\gijs.mp3"
        ElseIf (lbTel5.Text = "36") Then
            audio.URL = "C:\Cyrono-cd\Geluiden\hijs.mp3"
        ElseIf (lbTel5.Text = "37") Then
            audio.URL = "C:\Cyrono-cd\Geluiden\sijs.mp3"
        ElseIf (lbTel5.Text = "38") Then
            audio.URL = "C:\Cyrono-cd\Geluiden\wijs.mp3"

        ElseIf (lbTel5.Text = "42") Then
            ' Series 4 starts with hoef.mp3 at "42", and from "45" the "oep" files begin with
            ' joep.mp3.
            audio.URL = "C:\Cyrono-cd\Geluiden\hoef.mp3"
        ElseIf (lbTel5.Text = "43") Then
            audio.URL = "C:\Cyrono-cd\Geluiden\poef.mp3"
        ElseIf (lbTel5.Text = "44") Then
            audio.URL = "C:\Cyrono-cd\Geluiden\zoef.mp3"
        ElseIf (lbTel5.Text = "45") Then
            audio.URL = "C:\Cyrono-cd\Geluiden\joep.mp3"
        ElseIf (lbTel5.Text = "46") Then
            audio.URL = "C:\Cyrono-cd\Geluiden\roep.mp3"
        ElseIf (lbTel5.Text = "47") Then
            audio.URL = "C:\Cyrono-cd\Geluiden\poep.mp3"
        ElseIf (lbTel5.Text = "48") Then
            audio.URL = "C:\Cyrono-cd\Geluiden\soep.mp3"

        ElseIf (lbTel5.Text = "52") Then
            ' "52" loads mouw.mp3, and "55" switches to bout.mp3, following the split in the word
            ' table.
            audio.URL = "C:\Cyrono-cd\Geluiden\mouw.mp3"
        ElseIf (lbTel5.Text = "53") Then
            audio.URL = "C:\Cyrono-cd\Geluiden\touw.mp3"
        ElseIf (lbTel5.Text = "54") Then
            audio.URL = "C:\Cyrono-cd\Geluiden\vouw.mp3"
        ElseIf (lbTel5.Text = "55") Then
            audio.URL = "C:\Cyrono-cd\Geluiden\bout.mp3"
        ElseIf (lbTel5.Text = "56") Then
            audio.URL = "C:\Cyrono-cd\Geluiden\fout.mp3"
        ElseIf (lbTel5.Text = "57") Then
            audio.URL = "C:\Cyrono-cd\Geluiden\hout.mp3"
        ElseIf (lbTel5.Text = "58") Then
            audio.URL = "C:\Cyrono-cd\Geluiden\zout.mp3"

        ElseIf (lbTel5.Text = "62") Then
            ' "62" loads dauw.mp3. Codes "67" and "68" load paus.mp3 and saus.mp3, matching the
            ' "aus" words.
            audio.URL = "C:\Cyrono-cd\Geluiden\dauw.mp3"
        ElseIf (lbTel5.Text = "63") Then
            audio.URL = "C:\Cyrono-cd\Geluiden\nauw.mp3"
        ElseIf (lbTel5.Text = "64") Then
            audio.URL = "C:\Cyrono-cd\Geluiden\rauw.mp3"
        ElseIf (lbTel5.Text = "65") Then
            audio.URL = "C:\Cyrono-cd\Geluiden\pauw.mp3"
        ElseIf (lbTel5.Text = "66") Then
            audio.URL = "C:\Cyrono-cd\Geluiden\gauw.mp3"
        ElseIf (lbTel5.Text = "67") Then
            audio.URL = "C:\Cyrono-cd\Geluiden\paus.mp3"
        ElseIf (lbTel5.Text = "68") Then
            audio.URL = "C:\Cyrono-cd\Geluiden\saus.mp3"
        End If

        'kolom 3
        If (lbTel6.Text = "2") Then
            ' Column 3 is assigned last, so its file wins over columns 1 and 2. A "0" or an
            ' unlisted code here leaves the earlier choice in place.
            audio.URL = "C:\Cyrono-cd\Geluiden\hoek.mp3"
        ElseIf (lbTel6.Text = "3") Then
            ' As a trace, suppose lbTel5 holds "26" and lbTel6 holds "3". The column 2 block first
            ' sets deur.mp3, and this block then sets doek.mp3, which matches the "d o e k" that
            ' column 3 left in woord.
            audio.URL = "C:\Cyrono-cd\Geluiden\doek.mp3"
        ElseIf (lbTel6.Text = "4") Then
            audio.URL = "C:\Cyrono-cd\Geluiden\zoek.mp3"
        ElseIf (lbTel6.Text = "5") Then
            audio.URL = "C:\Cyrono-cd\Geluiden\koek.mp3"
        ElseIf (lbTel6.Text = "6") Then
            audio.URL = "C:\Cyrono-cd\Geluiden\boeg.mp3"
        ElseIf (lbTel6.Text = "7") Then
            audio.URL = "C:\Cyrono-cd\Geluiden\joeg.mp3"
        ElseIf (lbTel6.Text = "8") Then
            audio.URL = "C:\Cyrono-cd\Geluiden\voeg.mp3"

        ElseIf (lbTel6.Text = "12") Then
            ' "15" in lbTel6 loads beuk.mp3, the first of the "euk" files that follow the three
            ' "eug" files.
            audio.URL = "C:\Cyrono-cd\Geluiden\heug.mp3"
        ElseIf (lbTel6.Text = "13") Then
            audio.URL = "C:\Cyrono-cd\Geluiden\teug.mp3"
        ElseIf (lbTel6.Text = "14") Then
            audio.URL = "C:\Cyrono-cd\Geluiden\zeug.mp3"
        ElseIf (lbTel6.Text = "15") Then
            audio.URL = "C:\Cyrono-cd\Geluiden\beuk.mp3"
        ElseIf (lbTel6.Text = "16") Then
            audio.URL = "C:\Cyrono-cd\Geluiden\deuk.mp3"
        ElseIf (lbTel6.Text = "17") Then
            audio.URL = "C:\Cyrono-cd\Geluiden\jeuk.mp3"
        ElseIf (lbTel6.Text = "18") Then
            audio.URL = "C:\Cyrono-cd\Geluiden\leuk.mp3"

        ElseIf (lbTel6.Text = "22") Then
            ' "22" loads doem.mp3, and "26" starts the "oed" files with goed.mp3.
            audio.URL = "C:\Cyrono-cd\Geluiden\doem.mp3"
        ElseIf (lbTel6.Text = "23") Then
            audio.URL = "C:\Cyrono-cd\Geluiden\noem.mp3"
        ElseIf (lbTel6.Text = "24") Then
            audio.URL = "C:\Cyrono-cd\Geluiden\roem.mp3"
        ElseIf (lbTel6.Text = "25") Then
            audio.URL = "C:\Cyrono-cd\Geluiden\zoem.mp3"
        ElseIf (lbTel6.Text = "26") Then
            audio.URL = "C:\Cyrono-cd\Geluiden\goed.mp3"
        ElseIf (lbTel6.Text = "27") Then
            audio.URL = "C:\Cyrono-cd\Geluiden\hoed.mp3"
        ElseIf (lbTel6.Text = "28") Then
            audio.URL = "C:\Cyrono-cd\Geluiden\moed.mp3"

        ElseIf (lbTel6.Text = "32") Then
            ' "32" loads fuif.mp3, and "35" starts the "uig" files with buig.mp3.
            audio.URL = "C:\Cyrono-cd\Geluiden\fuif.mp3"
        ElseIf (lbTel6.Text = "33") Then
            audio.URL = "C:\Cyrono-cd\Geluiden\kuif.mp3"
        ElseIf (lbTel6.Text = "34") Then
            audio.URL = "C:\Cyrono-cd\Geluiden\wuif.mp3"
        ElseIf (lbTel6.Text = "35") Then
            audio.URL = "C:\Cyrono-cd\Geluiden\buig.mp3"
        ElseIf (lbTel6.Text = "36") Then
            audio.URL = "C:\Cyrono-cd\Geluiden\ruig.mp3"
        ElseIf (lbTel6.Text = "37") Then
            audio.URL = "C:\Cyrono-cd\Geluiden\tuig.mp3"
        ElseIf (lbTel6.Text = "38") Then
            audio.URL = "C:\Cyrono-cd\Geluiden\zuig.mp3"

        ElseIf (lbTel6.Text = "42") Then
            ' "45" loads dijk.mp3, which matches "d ij k" in the column 3 word table.
            audio.URL = "C:\Cyrono-cd\Geluiden\wijf.mp3"
        ElseIf (lbTel6.Text = "43") Then
            audio.URL = "C:\Cyrono-cd\Geluiden\kijf.mp3"
        ElseIf (lbTel6.Text = "44") Then
            audio.URL = "C:\Cyrono-cd\Geluiden\lijf.mp3"
        ElseIf (lbTel6.Text = "45") Then
            audio.URL = "C:\Cyrono-cd\Geluiden\dijk.mp3"
        ElseIf (lbTel6.Text = "46") Then
            audio.URL = "C:\Cyrono-cd\Geluiden\rijk.mp3"
        ElseIf (lbTel6.Text = "47") Then
            audio.URL = "C:\Cyrono-cd\Geluiden\lijk.mp3"
        ElseIf (lbTel6.Text = "48") Then
            audio.URL = "C:\Cyrono-cd\Geluiden\wijk.mp3"

        ElseIf (lbTel6.Text = "52") Then
            ' "57" loads geut.mp3, which comes after the "eus" files at "52" to "56".
            audio.URL = "C:\Cyrono-cd\Geluiden\geus.mp3"
        ElseIf (lbTel6.Text = "53") Then
            audio.URL = "C:\Cyrono-cd\Geluiden\keus.mp3"
        ElseIf (lbTel6.Text = "54") Then
            audio.URL = "C:\Cyrono-cd\Geluiden\leus.mp3"
        ElseIf (lbTel6.Text = "55") Then
            audio.URL = "C:\Cyrono-cd\Geluiden\neus.mp3"
        ElseIf (lbTel6.Text = "56") Then
            audio.URL = "C:\Cyrono-cd\Geluiden\reus.mp3"
        ElseIf (lbTel6.Text = "57") Then
            audio.URL = "C:\Cyrono-cd\Geluiden\geut.mp3"
        ElseIf (lbTel6.Text = "58") Then
            audio.URL = "C:\Cyrono-cd\Geluiden\teut.mp3"

        ElseIf (lbTel6.Text = "62") Then
            ' "62" loads rijm.mp3, matching the "r ij m" that the column 3 word table sets for the
            ' same code.
            audio.URL = "C:\Cyrono-cd\Geluiden\rijm.mp3"
        ElseIf (lbTel6.Text = "63") Then
            audio.URL = "C:\Cyrono-cd\Geluiden\tijm.mp3"
        ElseIf (lbTel6.Text = "64") Then
            audio.URL = "C:\Cyrono-cd\Geluiden\lijd.mp3"
        ElseIf (lbTel6.Text = "65") Then
            audio.URL = "C:\Cyrono-cd\Geluiden\nijd.mp3"
        ElseIf (lbTel6.Text = "66") Then
            audio.URL = "C:\Cyrono-cd\Geluiden\rijd.mp3"
        ElseIf (lbTel6.Text = "67") Then
            audio.URL = "C:\Cyrono-cd\Geluiden\tijd.mp3"
        ElseIf (lbTel6.Text = "68") Then
            ' The handler ends here with Timer2000 still disabled. Nothing in this method enables
            ' it again, so another tick happens only after the timer is enabled from outside this
            ' method.
            audio.URL = "C:\Cyrono-cd\Geluiden\wijd.mp3"
        End If
    End Sub


End Class
