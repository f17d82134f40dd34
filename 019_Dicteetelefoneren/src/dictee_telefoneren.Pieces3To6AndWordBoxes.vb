' Drives a syllable-building exercise on the form: clicking a piece (puz3 to puz6) is right only
' when the active word counter, lbTel1 or lbTel2, holds one of the values that piece's handler
' lists. A right click writes a syllable into a box (puz1a to puz6a), advances that counter as
' text, updates the right or wrong markers and may play a sound. A wrong click leaves both
' counters as they were and shows fout1 and foutx. The four woord TextChanged handlers share a
' separate check on lbTel3 to lbTel10 that shows a reminder in raad4.
Imports System.Data.SqlServerCe

Partial Public Class dictee_telefoneren
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each branch accepts this piece at exactly one counter value. It writes the piece's syllable
    ''' into the box for that step and moves the counter on. The last digit is the step within a
    ''' word. When a word is complete, the leading digits go up by one and the step restarts at 1.
    ''' For example, 35 becomes 41 and 104 becomes 111.
    ''' </summary>
    Private Sub puz3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles puz3.Click
        ' fout records a wrong piece. Unlike puz4 to puz6, this handler has no Exit Sub in its
        ' Else branch, so this flag alone keeps the sound below from being set after a wrong
        ' click.
        Dim fout As Boolean = False

        ' lbTel1 is tested before lbTel2, so lbTel2 only advances when lbTel1 matches none of
        ' these values. If both held "4", only lbTel1 would move and puz4a would get "ne".
        If lbTel1.Text = "4" Then
            ' Counters are compared as exact strings, so "04" or " 4" would not match.
            ' Single-digit values are the first word, whose leading digits are empty.
            lbTel1.Text = "5"
            ' The box index always equals the step before the click. At step 4 the syllable goes
            ' to puz4a, and at "35" it goes to puz5a.
            puz4a.Text = "ne"
            ' Hiding fout1 and raad3 clears a wrong-piece marker or hint left from an earlier
            ' click once the right piece is chosen.
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "11" Then
            lbTel1.Text = "12"
            puz1a.Text = "ge"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "21" Then
            lbTel1.Text = "22"
            puz1a.Text = "eer"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "35" Then
            ' This is the final piece of a word. It jumps to the next word's first step and shows
            ' the right markers; it does not touch fout1 or raad3.
            lbTel1.Text = "41"
            puz5a.Text = "sen"
            ' goed2 and goedx are only ever made visible in this file. Nothing here hides them
            ' again, so they stay shown after later clicks.
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "43" Then
            lbTel1.Text = "44"
            puz3a.Text = "zoe"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "51" Then
            lbTel1.Text = "52"
            puz1a.Text = "be"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "63" Then
            lbTel1.Text = "64"
            puz3a.Text = "doen"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "74" Then
            ' Words differ in length. Word 7 ends at step 4, so the jump to "81" happens here
            ' rather than at step 5.
            lbTel1.Text = "81"
            puz4a.Text = "ling"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "81" Then
            ' "81" is also the value the "74" branch just produced. A second click on this same
            ' piece is therefore right again, at step 1 of word 8.
            lbTel1.Text = "82"
            puz1a.Text = "be"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "95" Then
            lbTel1.Text = "96"
            puz5a.Text = "di"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "104" Then
            ' This end-of-word branch shows goed1 instead of goed2. Which marker appears depends
            ' only on the branch taken.
            lbTel1.Text = "111"
            puz4a.Text = "de"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "111" Then
            lbTel1.Text = "112"
            puz1a.Text = "ver"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "124" Then
            lbTel1.Text = "131"
            puz4a.Text = "de"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "131" Then
            lbTel1.Text = "132"
            puz1a.Text = "waar"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "143" Then
            lbTel1.Text = "151"
            puz3a.Text = "ting"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "151" Then
            lbTel1.Text = "152"
            puz1a.Text = "aan"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "163" Then
            lbTel1.Text = "164"
            puz3a.Text = "tin"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "173" Then
            lbTel1.Text = "174"
            puz3a.Text = "gen"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "184" Then
            lbTel1.Text = "191"
            puz4a.Text = "len"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "191" Then
            lbTel1.Text = "192"
            puz1a.Text = "po"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "4" Then
            ' This is reached only when lbTel1 matched none of the values above. lbTel2 then walks
            ' its own list of words with the same word-and-step encoding.
            lbTel2.Text = "5"
            puz4a.Text = "de"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "15" Then
            ' "15" to "21": word 1 of the lbTel2 list ends at step 5. The syllable fills puz5a,
            ' and the counter restarts at step 1 of word 2.
            lbTel2.Text = "21"
            puz5a.Text = "ke"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "21" Then
            lbTel2.Text = "22"
            puz1a.Text = "blik"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "34" Then
            lbTel2.Text = "41"
            puz4a.Text = "ste"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "41" Then
            lbTel2.Text = "42"
            puz1a.Text = "be"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "54" Then
            lbTel2.Text = "61"
            puz4a.Text = "gen"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "61" Then
            lbTel2.Text = "62"
            puz1a.Text = "ge"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "63" Then
            lbTel2.Text = "64"
            puz3a.Text = "ge"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "73" Then
            lbTel2.Text = "74"
            puz3a.Text = "me"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "83" Then
            lbTel2.Text = "84"
            puz3a.Text = "zin"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "94" Then
            lbTel2.Text = "101"
            puz4a.Text = "gen"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "101" Then
            lbTel2.Text = "102"
            puz1a.Text = "ver"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "114" Then
            lbTel2.Text = "121"
            puz4a.Text = "gen"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "121" Then
            lbTel2.Text = "122"
            puz1a.Text = "voor"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "134" Then
            lbTel2.Text = "141"
            puz4a.Text = "den"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "141" Then
            lbTel2.Text = "142"
            puz1a.Text = "za"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "154" Then
            ' "154" to "155" is not a word end. For lbTel2, word 15 continues to step 5, while
            ' lbTel1 "154" in puz4_Click does end its word. The same value can mean a different
            ' step on each counter.
            lbTel2.Text = "155"
            puz4a.Text = "mid"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "163" Then
            lbTel2.Text = "164"
            puz3a.Text = "ne"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "173" Then
            lbTel2.Text = "174"
            puz3a.Text = "stel"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "181" Then
            lbTel2.Text = "182"
            puz1a.Text = "lang"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "191" Then
            lbTel2.Text = "192"
            puz1a.Text = "me"
            fout1.Visible = False
            raad3.Visible = False
        Else
            ' Neither counter changes on a wrong piece, so the same step waits for another click.
            ' foutx is never hidden anywhere in this file.
            fout = True
            fout1.Visible = True
            foutx.Visible = True
        End If

        ' aan being visible is the sound-on switch. This runs after the outcome and sets the file
        ' only when the piece was right. The file has to exist at this fixed
        ' absolute path.
        If aan.Visible = True And Not fout Then
            ' The same path is assigned in all four piece handlers, so a change to the sound file
            ' must be made in each of them.
            audio1.URL = "C:\Cyrono-cd\Geluiden\Media\goed1.wav"

        End If

    End Sub

    ''' <summary>
    ''' This follows the same scheme as puz3_Click, with this piece's own accepted values. If one
    ''' counter value were listed in two puzN_Click handlers, both pieces would count as right at
    ''' that step. Check every handler before adding a value.
    ''' </summary>
    Private Sub puz4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles puz4.Click

        If lbTel1.Text = "2" Then
            ' In this handler the lbTel1 branches are also tested first, so an lbTel2 value listed
            ' here is only reached when lbTel1 matches nothing.
            lbTel1.Text = "3"

            ' Step 2 writes puz2a. For example, "2" becomes "3" and the syllable lands in the
            ' second box.
            puz2a.Text = "le"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "13" Then
            lbTel1.Text = "14"
            puz3a.Text = "ke"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "15" Then
            ' Here the step-5 piece closes word 1 by filling puz5a, and the counter jumps from 15
            ' to 21.
            lbTel1.Text = "21"
            puz5a.Text = "ke"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "23" Then
            lbTel1.Text = "24"
            puz3a.Text = "te"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "31" Then
            lbTel1.Text = "32"
            puz1a.Text = "ge"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "42" Then
            lbTel1.Text = "43"
            puz2a.Text = "der"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "53" Then
            lbTel1.Text = "54"
            puz3a.Text = "che"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "61" Then
            lbTel1.Text = "62"
            puz1a.Text = "on"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "71" Then
            lbTel1.Text = "72"
            puz1a.Text = "be"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "83" Then
            lbTel1.Text = "84"
            puz3a.Text = "de"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "91" Then
            lbTel1.Text = "92"
            puz1a.Text = "ver"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "102" Then
            lbTel1.Text = "103"
            puz2a.Text = "schil"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "113" Then
            lbTel1.Text = "114"
            puz3a.Text = "ke"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "115" Then
            ' "115" to "121": word 11 ends at step 5, so puz5a is filled and the counter restarts
            ' at step 1 of word 12.
            lbTel1.Text = "121"
            puz5a.Text = "ke"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "123" Then
            lbTel1.Text = "124"
            puz3a.Text = "len"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "154" Then
            ' lbTel1 "154" ends word 15 at step 4 here, while puz3_Click treats lbTel2 "154" as a
            ' mid-word step.
            lbTel1.Text = "161"
            puz4a.Text = "ge"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "162" Then
            lbTel1.Text = "163"
            puz2a.Text = "lich"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "175" Then
            lbTel1.Text = "181"
            puz5a.Text = "feur"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "182" Then
            lbTel1.Text = "183"
            puz2a.Text = "ap"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "194" Then
            lbTel1.Text = "195"
            ' "194" to "195" leaves word 19 open. For lbTel1, step 5 has no branch in this file,
            ' so any click at "195" falls to Else.
            puz4a.Text = "a"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "1" Then
            ' lbTel2 starts its first word at "1". This is the only branch in the file that
            ' accepts that value for lbTel2.
            lbTel2.Text = "2"
            puz1a.Text = "ge"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "12" Then
            lbTel2.Text = "13"
            puz2a.Text = "scha"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "23" Then
            lbTel2.Text = "24"
            puz3a.Text = "af"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "33" Then
            lbTel2.Text = "34"
            puz3a.Text = "rijk"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "43" Then
            lbTel2.Text = "44"
            puz3a.Text = "nin"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "53" Then
            lbTel2.Text = "54"
            puz3a.Text = "sin"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "65" Then
            ' "65" to "71": word 6 of lbTel2 ends at step 5, with goed1 shown instead of goed2.
            lbTel2.Text = "71"
            puz5a.Text = "straf"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "71" Then
            lbTel2.Text = "72"
            puz1a.Text = "ver"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "82" Then
            lbTel2.Text = "83"
            puz2a.Text = "heim"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "93" Then
            lbTel2.Text = "94"
            puz3a.Text = "vol"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "103" Then
            lbTel2.Text = "104"
            puz3a.Text = "te"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "112" Then
            lbTel2.Text = "113"
            puz2a.Text = "te"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "123" Then
            lbTel2.Text = "124"
            puz3a.Text = "ti"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "133" Then
            lbTel2.Text = "134"
            puz3a.Text = "gron"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "144" Then
            lbTel2.Text = "145"
            puz4a.Text = "a"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "153" Then
            lbTel2.Text = "154"
            puz3a.Text = "na"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "161" Then
            lbTel2.Text = "162"
            puz1a.Text = "her"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "172" Then
            lbTel2.Text = "173"
            puz2a.Text = "leur"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "183" Then
            lbTel2.Text = "184"
            puz3a.Text = "mer"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "194" Then
            lbTel2.Text = "195"
            puz4a.Text = "lin"
            fout1.Visible = False
            raad3.Visible = False
        Else
            ' A wrong piece leaves the counters untouched and shows the wrong markers.
            fout1.Visible = True
            foutx.Visible = True
            ' Exit Sub skips the sound block below, doing the job that the fout flag does in
            ' puz3_Click.
            Exit Sub
        End If

        ' No wrong-piece test is needed here, because every wrong click has already left the
        ' method.
        If aan.Visible = True Then
            audio1.URL = "C:\Cyrono-cd\Geluiden\Media\goed1.wav"


        End If

    End Sub

    ''' <summary>
    ''' This uses the same scheme as puz3_Click. This piece is accepted at fewer steps, so most
    ''' counter values fall through to the Else branch.
    ''' </summary>
    Private Sub puz5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles puz5.Click

        If lbTel1.Text = "1" Then
            ' This is lbTel1's first step. Together with puz4 at "2", puz3 at "4" and this same
            ' piece again at step 5 ("5" is handled elsewhere), it builds the first word in order.
            lbTel1.Text = "2"
            puz1a.Text = "te"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "33" Then
            lbTel1.Text = "34"
            puz3a.Text = "te"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "96" Then
            ' Step 6 closes word 9, so the syllable goes into the sixth box, puz6a, and the
            ' counter moves from 96 to 101.
            lbTel1.Text = "101"
            puz6a.Text = "ging"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "174" Then
            lbTel1.Text = "175"
            puz4a.Text = "chauf"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "193" Then
            lbTel1.Text = "194"
            puz3a.Text = "tie"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "5" Then
            ' "5" to "11": the first word's empty leading digits count as zero, so the next word
            ' starts at "11". For example, 0 + 1 gives 1, then step 1.
            lbTel2.Text = "11"
            puz5a.Text = "len"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "14" Then
            lbTel2.Text = "15"
            puz4a.Text = "lij"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "25" Then
            lbTel2.Text = "31"
            puz5a.Text = "der"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "74" Then
            lbTel2.Text = "75"
            puz4a.Text = "lin"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "142" Then
            lbTel2.Text = "143"
            puz2a.Text = "ter"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "164" Then
            lbTel2.Text = "165"
            puz4a.Text = "rin"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "175" Then
            lbTel2.Text = "181"
            puz5a.Text = "gen"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "196" Then
            ' "196" to "200" is the only jump that does not land on step 1. No lbTel2 branch in
            ' any piece handler accepts "200", so from then on every piece click goes to its Else
            ' branch unless lbTel1 matches.
            lbTel2.Text = "200"
            puz6a.Text = "bord"
            goed2.Visible = True
            goedx.Visible = True
        Else
            ' Same wrong-piece handling as puz4_Click: markers shown, counters unchanged, and the
            ' sound skipped by Exit Sub.
            fout1.Visible = True
            foutx.Visible = True
            Exit Sub
        End If
        If aan.Visible = True Then
            audio1.URL = "C:\Cyrono-cd\Geluiden\Media\goed1.wav"

        End If

    End Sub

    ''' <summary>
    ''' This accepts only lbTel1 "93". For every other value, including every lbTel2 step, this
    ''' piece counts as wrong.
    ''' </summary>
    Private Sub puz6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles puz6.Click

        If lbTel1.Text = "93" Then
            ' "93" to "94" writes "nig" into puz3a. This is the only point in the exercise where
            ' this piece is right.
            lbTel1.Text = "94"
            puz3a.Text = "nig"
            fout1.Visible = False
            raad3.Visible = False
        Else
            ' Every other counter value is rejected. Because of the Exit Sub below, no sound is
            ' set.
            fout1.Visible = True
            foutx.Visible = True
            Exit Sub
        End If
        If aan.Visible = True Then
            audio1.URL = "C:\Cyrono-cd\Geluiden\Media\goed1.wav"

        End If

    End Sub

    ''' <summary>
    ''' This shows the reminder when any of lbTel3 to lbTel10 differs from "0". Or evaluates all
    ''' eight comparisons; each is a plain text compare with no side effect. Nothing in this file
    ''' hides raad4 again. An empty tbNaam leaves the message starting with a comma.
    ''' </summary>
    Private Sub woord11_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles woord11.TextChanged

        ' The test is a text compare, so any content other than exactly "0", such as "00", makes
        ' the condition true. When all eight read "0", nothing changes and raad4 keeps its state.
        If lbTel3.Text <> "0" Or lbTel4.Text <> "0" Or lbTel5.Text <> "0" Or lbTel6.Text <> "0" Or lbTel7.Text <> "0" Or lbTel8.Text <> "0" Or lbTel9.Text <> "0" Or lbTel10.Text <> "0" Then
            ' TextChanged fires on every edit, including text set by code, so raad4 is re-shown
            ' and its text rebuilt on each keystroke while the condition holds.
            raad4.Visible = True
            ' tbNaam is read at the moment of the edit, so a name changed later only appears after
            ' the next edit in a woord box.
            raad4.Text = tbNaam.Text + ", schrijf nu in elk vak een lettergreep van het woord."

        End If
    End Sub

    ''' <summary>
    ''' This is the same check and message as woord11_TextChanged. A change to the condition or the
    ''' text has to be made in all four handlers.
    ''' </summary>
    Private Sub woord21_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles woord21.TextChanged
        ' lbTel1 and lbTel2 take no part in this test, so progress through the piece counters
        ' never triggers the reminder on its own.
        If lbTel3.Text <> "0" Or lbTel4.Text <> "0" Or lbTel5.Text <> "0" Or lbTel6.Text <> "0" Or lbTel7.Text <> "0" Or lbTel8.Text <> "0" Or lbTel9.Text <> "0" Or lbTel10.Text <> "0" Then
            raad4.Visible = True
            raad4.Text = tbNaam.Text + ", schrijf nu in elk vak een lettergreep van het woord."

        End If
    End Sub

    ''' <summary>
    ''' This is the same check and message as woord11_TextChanged. A change to the condition or the
    ''' text has to be made in all four handlers.
    ''' </summary>
    Private Sub woord31_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles woord31.TextChanged
        ' Only edits in woord31 reach this handler. The other three woord boxes run their own
        ' identical copies.
        If lbTel3.Text <> "0" Or lbTel4.Text <> "0" Or lbTel5.Text <> "0" Or lbTel6.Text <> "0" Or lbTel7.Text <> "0" Or lbTel8.Text <> "0" Or lbTel9.Text <> "0" Or lbTel10.Text <> "0" Then
            raad4.Visible = True
            raad4.Text = tbNaam.Text + ", schrijf nu in elk vak een lettergreep van het woord."

        End If
    End Sub

    ''' <summary>
    ''' This is the same check and message as woord11_TextChanged. A change to the condition or the
    ''' text has to be made in all four handlers.
    ''' </summary>
    Private Sub woord41_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles woord41.TextChanged
        ' raad4 is only ever made visible by these handlers. Nothing in this file sets it back to
        ' hidden.
        If lbTel3.Text <> "0" Or lbTel4.Text <> "0" Or lbTel5.Text <> "0" Or lbTel6.Text <> "0" Or lbTel7.Text <> "0" Or lbTel8.Text <> "0" Or lbTel9.Text <> "0" Or lbTel10.Text <> "0" Then
            raad4.Visible = True
            raad4.Text = tbNaam.Text + ", schrijf nu in elk vak een lettergreep van het woord."

        End If
    End Sub

End Class
