' Handles the letter keys g, h, j and k of a dictation exercise in which a pupil spells words one
' letter at a time. Progress is kept as step numbers in the Text of the labels lbTel3 to lbTel10,
' and these are the same counters that the other letter handlers of this form read and write. On
' each click the handler tests the counters in a fixed order. The first counter that holds a step
' listed for that letter moves on, writes the word spelled so far into one of tb1 to tb5, and
' shows tbx, or goedx with goed1a or goed2a when a word part or a whole word is finished. When
' nothing matches, fout1b and foutx are shown and all state stays as it was. A word is spelled
' only if the clicks come in the order its step numbers require, and that order often passes
' through several handlers.
Partial Public Class dictee_telefoneren
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Inside these handlers the parameter e hides the Label field e, so the label must be reached
    ''' as Me.e there.
    ''' </summary>
    Private Sub g_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles g.Click

        ' The chain stops at the first counter that matches. If two counters hold listed steps at
        ' the same time, the one checked earlier advances (lbTel3 before lbTel7, lbTel4 before
        ' lbTel8) and the other keeps its value.
        If lbTel3.Text = "31" Then
            ' Moving from 31 to 32 starts a new word in row tb2, so tb2 is overwritten with just
            ' "g" and not added to. The letters that follow come from other handlers as the
            ' counter continues from 32.
            lbTel3.Text = "32"
            tb2.Text = "g"
            tbx.Visible = True
        ElseIf lbTel3.Text = "54" Then
            lbTel3.Text = "55"
            tb3.Text = "eerg"
            tbx.Visible = True
        ElseIf lbTel3.Text = "71" Then
            lbTel3.Text = "72"
            tb4.Text = "g"
            tbx.Visible = True
        ElseIf lbTel3.Text = "156" Then
            lbTel3.Text = "157"
            tb3.Text = "belang"
            tbx.Visible = True
        ElseIf lbTel3.Text = "164" Then
            ' Finishing a word moves the counter by more than one step (164 goes to 171, not 165).
            ' It also shows goedx with goed2a instead of tbx.
            lbTel3.Text = "171"
            ' At 164 the row gets the whole finished word, so every earlier partial prefix in tb3
            ' is replaced in one assignment.
            tb3.Text = "belangstelling"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "181" Then
            ' This completion moves lbTel3 from 181 to 191, a jump of ten. It shows goed1a (one
            ' star) rather than the goed2a used at 164, which is the same pattern d_Click follows
            ' for a finished word part. The row tb4 had reached "behand" through d at 176 before
            ' this g arrives.
            lbTel3.Text = "191"
            tb4.Text = "behandeling"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "198" Then
            lbTel3.Text = "199"
            tb5.Text = "vermenig"
            tbx.Visible = True
        ElseIf lbTel3.Text = "205" Then
            lbTel3.Text = "206"
            tb5.Text = "vermenigvuldig"
            tbx.Visible = True
        ElseIf lbTel3.Text = "208" Then
            ' This branch sets the counter lower, from 208 down to 200. None of the g, h or k
            ' branches tests lbTel3 for 200, so in these three handlers any further click on
            ' lbTel3 ends in the error pictures.
            lbTel3.Text = "200"
            tb5.Text = "vermenigvuldiging"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "101" Then
            ' A completion on lbTel4 from 101 to 111, shown with the one-star goed1a. The steps
            ' 102 to 110 are skipped and never tested here.
            lbTel4.Text = "111"
            tb5.Text = "aansluiting"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "120" Then
            lbTel4.Text = "121"
            tb1.Text = "aandachtig"
            tbx.Visible = True
        ElseIf lbTel4.Text = "140" Then
            lbTel4.Text = "141"
            tb2.Text = "inlichting"
            tbx.Visible = True
        ElseIf lbTel4.Text = "159" Then
            lbTel4.Text = "160"
            tb3.Text = "vrachtwag"
            tbx.Visible = True
        ElseIf lbTel4.Text = "199" Then
            ' Here the counter moves by two, from 199 to 201, so the step that follows this g on
            ' lbTel4 is 201 and not 200. Only tbx is shown, because "politieag" is still a partial
            ' word.
            lbTel4.Text = "201"
            tb5.Text = "politieag"
            tbx.Visible = True
        ElseIf lbTel5.Text = "11+" Then
            lbTel5.Text = "12"
            tb1.Text = "g"
            tbx.Visible = True
        ElseIf lbTel5.Text = "76" Then
            lbTel5.Text = "77"
            tb4.Text = "belang"
            tbx.Visible = True
        ElseIf lbTel5.Text = "99" Then
            lbTel5.Text = "100"
            tb5.Text = "bemanning"
            tbx.Visible = True
        ElseIf lbTel5.Text = "120" Then
            lbTel5.Text = "121"
            tb1.Text = "beslissing"
            tbx.Visible = True
        ElseIf lbTel5.Text = "131" Then
            ' Row tb2 is restarted with "g" at 131 to 132. The same counter reaches "gevang" at
            ' 136 to 137, and f_Click finishes it as "gevangenisstraf" at 145, jumping to 151.
            lbTel5.Text = "132"
            tb2.Text = "g"
            tbx.Visible = True
        ElseIf lbTel5.Text = "136" Then
            lbTel5.Text = "137"
            tb2.Text = "gevang"
            tbx.Visible = True
        ElseIf lbTel5.Text = "161" Then
            lbTel5.Text = "162"
            tb3.Text = "verzameling"
            tbx.Visible = True
        ElseIf lbTel5.Text = "171" Then
            lbTel5.Text = "172"
            tb4.Text = "g"
            tbx.Visible = True
        ElseIf lbTel5.Text = "182" Then
            lbTel5.Text = "183"
            tb4.Text = "geheimzinnig"
            tbx.Visible = True
        ElseIf lbTel5.Text = "201" Then
            lbTel5.Text = "202"
            tb5.Text = "achtervolg"
            tbx.Visible = True

        ElseIf lbTel6.Text = "21" Then
            ' A finished word part on lbTel6: the counter jumps from 21 to 31, a gap of ten, and
            ' shows the one-star rating. The tb1 row then holds "verbetering".
            lbTel6.Text = "31"
            tb1.Text = "verbetering"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "41" Then
            lbTel6.Text = "42"
            tb2.Text = "vluchteling"
            tbx.Visible = True
        ElseIf lbTel6.Text = "61" Then
            lbTel6.Text = "62"
            tb3.Text = "voorzichtig"
            tbx.Visible = True
        ElseIf lbTel6.Text = "77" Then
            lbTel6.Text = "78"
            tb4.Text = "platteg"
            tbx.Visible = True
        ElseIf lbTel6.Text = "98" Then
            lbTel6.Text = "99"
            tb5.Text = "zaterdag"
            tbx.Visible = True
        ElseIf lbTel6.Text = "116" Then
            lbTel6.Text = "117"
            tb1.Text = "zondag"
            tbx.Visible = True
        ElseIf lbTel6.Text = "124" Then
            ' Finishing "zondagnamiddag" moves lbTel6 from 124 to 131 and shows two stars. h_Click
            ' then continues from 131 by resetting tb2 to "h".
            lbTel6.Text = "131"
            tb1.Text = "zondagnamiddag"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "141" Then
            lbTel6.Text = "142"
            tb2.Text = "herinnering"
            tbx.Visible = True
        ElseIf lbTel6.Text = "164" Then
            lbTel6.Text = "165"
            tb3.Text = "teleurstelling"
            tbx.Visible = True
        ElseIf lbTel6.Text = "174" Then
            lbTel6.Text = "175"
            tb4.Text = "lang"
            tbx.Visible = True
        ElseIf lbTel6.Text = "201" Then
            lbTel6.Text = "202"
            tb5.Text = "mededeling"
            tbx.Visible = True
        ElseIf lbTel7.Text = "31" Then
            lbTel7.Text = "32"
            tb2.Text = "g"
            tbx.Visible = True
        ElseIf lbTel7.Text = "54" Then
            lbTel7.Text = "55"
            tb3.Text = "eerg"
            tbx.Visible = True
        ElseIf lbTel7.Text = "71" Then
            lbTel7.Text = "72"
            tb4.Text = "g"
            tbx.Visible = True
        ElseIf lbTel7.Text = "156" Then
            lbTel7.Text = "157"
            tb3.Text = "belang"
            tbx.Visible = True
        ElseIf lbTel7.Text = "164" Then
            lbTel7.Text = "171"
            tb3.Text = "belangstelling"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "181" Then
            lbTel7.Text = "191"
            tb4.Text = "behandeling"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "198" Then
            lbTel7.Text = "199"
            tb5.Text = "vermenig"
            tbx.Visible = True
        ElseIf lbTel7.Text = "205" Then
            lbTel7.Text = "206"
            tb5.Text = "vermenigvuldig"
            tbx.Visible = True
        ElseIf lbTel7.Text = "208" Then
            lbTel7.Text = "200"
            tb5.Text = "vermenigvuldiging"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "101" Then
            lbTel8.Text = "111"
            tb5.Text = "aansluiting"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "120" Then
            lbTel8.Text = "121"
            tb1.Text = "aandachtig"
            tbx.Visible = True
        ElseIf lbTel8.Text = "140" Then
            lbTel8.Text = "141"
            tb2.Text = "inlichting"
            tbx.Visible = True
        ElseIf lbTel8.Text = "159" Then
            lbTel8.Text = "160"
            tb3.Text = "vrachtwag"
            tbx.Visible = True
        ElseIf lbTel8.Text = "199" Then
            lbTel8.Text = "201"
            tb5.Text = "politieag"
            tbx.Visible = True
        ElseIf lbTel9.Text = "11+" Then
            lbTel9.Text = "12"
            tb1.Text = "g"
            tbx.Visible = True
        ElseIf lbTel9.Text = "76" Then
            lbTel9.Text = "77"
            tb4.Text = "belang"
            tbx.Visible = True
        ElseIf lbTel9.Text = "99" Then
            lbTel9.Text = "100"
            tb5.Text = "bemanning"
            tbx.Visible = True
        ElseIf lbTel9.Text = "120" Then
            lbTel9.Text = "121"
            tb1.Text = "beslissing"
            tbx.Visible = True
        ElseIf lbTel9.Text = "131" Then
            lbTel9.Text = "132"
            tb2.Text = "g"
            tbx.Visible = True
        ElseIf lbTel9.Text = "136" Then
            lbTel9.Text = "137"
            tb2.Text = "gevang"
            tbx.Visible = True
        ElseIf lbTel9.Text = "161" Then
            lbTel9.Text = "162"
            tb3.Text = "verzameling"
            tbx.Visible = True
        ElseIf lbTel9.Text = "171" Then
            lbTel9.Text = "172"
            tb4.Text = "g"
            tbx.Visible = True
        ElseIf lbTel9.Text = "182" Then
            lbTel9.Text = "183"
            tb4.Text = "geheimzinnig"
            tbx.Visible = True
        ElseIf lbTel9.Text = "201" Then
            lbTel9.Text = "202"
            tb5.Text = "achtervolg"
            tbx.Visible = True

        ElseIf lbTel10.Text = "21" Then
            ' The lbTel10 series starts here and mirrors the lbTel6 branches above, including the
            ' completion jumps from 21 to 31 and from 124 to 131.
            lbTel10.Text = "31"
            tb1.Text = "verbetering"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel10.Text = "41" Then
            lbTel10.Text = "42"
            tb2.Text = "vluchteling"
            tbx.Visible = True
        ElseIf lbTel10.Text = "61" Then
            lbTel10.Text = "62"
            tb3.Text = "voorzichtig"
            tbx.Visible = True
        ElseIf lbTel10.Text = "77" Then
            lbTel10.Text = "78"
            tb4.Text = "platteg"
            tbx.Visible = True
        ElseIf lbTel10.Text = "98" Then
            lbTel10.Text = "99"
            tb5.Text = "zaterdag"
            tbx.Visible = True
        ElseIf lbTel10.Text = "116" Then
            lbTel10.Text = "117"
            tb1.Text = "zondag"
            tbx.Visible = True
        ElseIf lbTel10.Text = "124" Then
            lbTel10.Text = "131"
            tb1.Text = "zondagnamiddag"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel10.Text = "141" Then
            lbTel10.Text = "142"
            tb2.Text = "herinnering"
            tbx.Visible = True
        ElseIf lbTel10.Text = "164" Then
            lbTel10.Text = "165"
            tb3.Text = "teleurstelling"
            tbx.Visible = True
        ElseIf lbTel10.Text = "174" Then
            lbTel10.Text = "175"
            tb4.Text = "lang"
            tbx.Visible = True
        ElseIf lbTel10.Text = "201" Then
            lbTel10.Text = "202"
            tb5.Text = "mededeling"
            tbx.Visible = True

        Else
            ' Any step this letter is not listed for ends here. Counters and word rows stay as
            ' they were, so the next click is judged against the same step.
            fout1b.Visible = True
            foutx.Visible = True

        End If

    End Sub

    ''' <summary>
    ''' Same layout as g_Click. One counter moves through several letter handlers: on lbTel4, h at
    ''' 155 gives "vrach" and 156, g at 159 gives "vrachtwag" and 160, and h at 163 gives
    ''' "vrachtwagench" and 164.
    ''' </summary>
    Private Sub h_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles h.Click

        ' On lbTel3 the word "belachelijk" is spelled across three handlers. c_Click sets 116 with
        ' "belac", this h moves it to 117 with "belach", and k at 120 finishes it by jumping to
        ' 131.
        If lbTel3.Text = "116" Then
            lbTel3.Text = "117"
            tb1.Text = "belach"
            tbx.Visible = True

        ElseIf lbTel3.Text = "173" Then
            ' Starts "beh" at 173 to 174. d_Click at 176 gives "behand", and g at 181 finishes
            ' "behandeling" with a jump to 191.
            lbTel3.Text = "174"
            tb4.Text = "beh"
            tbx.Visible = True
        ElseIf lbTel4.Text = "16" Then
            lbTel4.Text = "17"
            tb1.Text = "versch"
            tbx.Visible = True
        ElseIf lbTel4.Text = "36" Then
            lbTel4.Text = "37"
            tb2.Text = "versch"
            tbx.Visible = True
        ElseIf lbTel4.Text = "77" Then
            lbTel4.Text = "78"
            tb4.Text = "waarsch"
            tbx.Visible = True
        ElseIf lbTel4.Text = "117" Then
            lbTel4.Text = "118"
            tb1.Text = "aandach"
            tbx.Visible = True
        ElseIf lbTel4.Text = "136" Then
            lbTel4.Text = "137"
            tb2.Text = "inlich"
            tbx.Visible = True
        ElseIf lbTel4.Text = "155" Then
            lbTel4.Text = "156"
            tb3.Text = "vrach"
            tbx.Visible = True
        ElseIf lbTel4.Text = "163" Then
            ' After 164 the lbTel4 word continues in f_Click, where steps 166 and 167 each accept
            ' an f to build "vrachtwagenchauff".
            lbTel4.Text = "164"
            tb3.Text = "vrachtwagench"
            tbx.Visible = True
        ElseIf lbTel5.Text = "35" Then
            ' One word on lbTel5 runs through four handlers. c at 34 gives "onsc", this h at 35
            ' gives "onsch", d at 37 gives "onschad", and k at 41 gives "onschadelijk".
            lbTel5.Text = "36"
            tb2.Text = "onsch"
            tbx.Visible = True
        ElseIf lbTel5.Text = "173" Then
            lbTel5.Text = "174"
            tb4.Text = "geh"
            tbx.Visible = True
        ElseIf lbTel5.Text = "193" Then
            lbTel5.Text = "194"
            tb5.Text = "ach"
            tbx.Visible = True
        ElseIf lbTel6.Text = "35" Then
            lbTel6.Text = "36"
            tb2.Text = "vluch"
            tbx.Visible = True
        ElseIf lbTel6.Text = "58" Then
            lbTel6.Text = "59"
            tb3.Text = "voorzich"
            tbx.Visible = True
        ElseIf lbTel6.Text = "131" Then
            ' Step 131 is the value g_Click leaves on lbTel6 after the two-star "zondagnamiddag",
            ' so this h is the first letter of the next word.
            lbTel6.Text = "132"
            ' tb2 is reset here to the single letter "h". The word it held before ("vluchteling",
            ' "herinnering") is replaced, not appended to.
            tb2.Text = "h"
            tbx.Visible = True
        ElseIf lbTel6.Text = "180" Then
            ' Sets 181 with "langzamerh". d_Click at 183 then completes "langzamerhand" and jumps
            ' to 191 with one star.
            lbTel6.Text = "181"
            tb4.Text = "langzamerh"
            tbx.Visible = True

        ElseIf lbTel7.Text = "116" Then
            ' The lbTel7 branches mirror lbTel3 (116 and 173), and the ones that follow mirror
            ' lbTel4, lbTel5 and lbTel6 in the same order.
            lbTel7.Text = "117"
            tb1.Text = "belach"
            tbx.Visible = True

        ElseIf lbTel7.Text = "173" Then
            lbTel7.Text = "174"
            tb4.Text = "beh"
            tbx.Visible = True
        ElseIf lbTel8.Text = "16" Then
            lbTel8.Text = "17"
            tb1.Text = "versch"
            tbx.Visible = True
        ElseIf lbTel8.Text = "36" Then
            lbTel8.Text = "37"
            tb2.Text = "versch"
            tbx.Visible = True
        ElseIf lbTel8.Text = "77" Then
            lbTel8.Text = "78"
            tb4.Text = "waarsch"
            tbx.Visible = True
        ElseIf lbTel8.Text = "117" Then
            lbTel8.Text = "118"
            tb1.Text = "aandach"
            tbx.Visible = True
        ElseIf lbTel8.Text = "136" Then
            lbTel8.Text = "137"
            tb2.Text = "inlich"
            tbx.Visible = True
        ElseIf lbTel8.Text = "155" Then
            lbTel8.Text = "156"
            tb3.Text = "vrach"
            tbx.Visible = True
        ElseIf lbTel8.Text = "163" Then
            lbTel8.Text = "164"
            tb3.Text = "vrachtwagench"
            tbx.Visible = True
        ElseIf lbTel9.Text = "35" Then
            lbTel9.Text = "36"
            tb2.Text = "onsch"
            tbx.Visible = True
        ElseIf lbTel9.Text = "173" Then
            lbTel9.Text = "174"
            tb4.Text = "geh"
            tbx.Visible = True
        ElseIf lbTel9.Text = "193" Then
            lbTel9.Text = "194"
            tb5.Text = "ach"
            tbx.Visible = True
        ElseIf lbTel10.Text = "35" Then
            lbTel10.Text = "36"
            tb2.Text = "vluch"
            tbx.Visible = True
        ElseIf lbTel10.Text = "58" Then
            lbTel10.Text = "59"
            tb3.Text = "voorzich"
            tbx.Visible = True
        ElseIf lbTel10.Text = "131" Then
            lbTel10.Text = "132"
            tb2.Text = "h"
            tbx.Visible = True
        ElseIf lbTel10.Text = "180" Then
            lbTel10.Text = "181"
            tb4.Text = "langzamerh"
            tbx.Visible = True

        Else
            fout1b.Visible = True
            foutx.Visible = True

        End If

    End Sub

    ''' <summary>
    ''' No counter is tested for j, so each j click shows fout1b and foutx and leaves every counter
    ''' and word row as it was.
    ''' </summary>
    Private Sub j_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles j.Click

        fout1b.Visible = True
        foutx.Visible = True

    End Sub

    ''' <summary>
    ''' Same layout as g_Click. lbTel6 and lbTel10 have no step for k, so while no other counter
    ''' holds a listed k step, every k shows the error pictures.
    ''' </summary>
    Private Sub k_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles k.Click

        ' "35" and "36" are adjacent steps of one counter. Because of ElseIf, one click advances
        ' it only once: a k gives "gemak", and a second k gives "gemakk". With separate If blocks,
        ' one click would run both and jump straight to "37".
        If lbTel3.Text = "35" Then
            lbTel3.Text = "36"
            tb2.Text = "gemak"
            tbx.Visible = True
        ElseIf lbTel3.Text = "36" Then
            lbTel3.Text = "37"
            tb2.Text = "gemakk"
            tbx.Visible = True
        ElseIf lbTel3.Text = "40" Then
            ' The counter moves by one here, from 40 to 41, and only tbx is shown, even though the
            ' row now reads "gemakkelijk". The finished-word jump used at 120 does not happen at
            ' this step.
            lbTel3.Text = "41"
            tb2.Text = "gemakkelijk"
            tbx.Visible = True
        ElseIf lbTel3.Text = "99" Then
            ' Word row tb5 on lbTel3: d_Click at 93 writes "ond", and this k at 99 writes
            ' "onderzoek" and moves to 100.
            lbTel3.Text = "100"
            tb5.Text = "onderzoek"
            tbx.Visible = True
        ElseIf lbTel3.Text = "120" Then
            ' A finished word again jumps the counter, here from 120 to 131. The word row then
            ' holds the full word "belachelijk".
            lbTel3.Text = "131"
            tb1.Text = "belachelijk"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "39" Then
            ' Another double letter: 39 to 40 writes "verschrik" and 40 to 41 writes "verschrikk",
            ' one step for each click.
            lbTel4.Text = "40"
            tb2.Text = "verschrik"
            tbx.Visible = True

        ElseIf lbTel4.Text = "40" Then
            lbTel4.Text = "41"
            tb2.Text = "verschrikk"
            tbx.Visible = True

        ElseIf lbTel4.Text = "44" Then
            ' The letters between 41 and 44 come from other handlers. This k at 44 writes the full
            ' "verschrikkelijk" into tb2 and moves to 45.
            lbTel4.Text = "45"
            tb2.Text = "verschrikkelijk"
            tbx.Visible = True
        ElseIf lbTel4.Text = "82" Then
            ' The word ends here, so the counter goes from 82 to 91 rather than 83, and goed2a is
            ' shown with goedx.
            lbTel4.Text = "91"
            tb4.Text = "waarschijnlijk"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "41" Then
            ' Ends the lbTel5 chain through c, h and d at 34, 35 and 37. The move is a single step
            ' to 42 with tbx, not a completion jump.
            lbTel5.Text = "42"
            tb2.Text = "onschadelijk"
            tbx.Visible = True
        ElseIf lbTel5.Text = "54" Then
            ' Starts tb3 on lbTel5 with "blik" at 54. f_Click at 59 gives "bliksemaf", and d_Click
            ' at 63 gives "bliksemafleid".
            lbTel5.Text = "55"
            tb3.Text = "blik"
            tbx.Visible = True
        ElseIf lbTel5.Text = "79" Then
            ' Follows g_Click at 76, which wrote "belang" into tb4. This k at 79 writes
            ' "belangrijk" and moves to 80.
            lbTel5.Text = "80"
            tb4.Text = "belangrijk"
            tbx.Visible = True

        ElseIf lbTel7.Text = "35" Then
            ' lbTel6 has no k step, so the chain goes straight from the lbTel5 branches to the
            ' lbTel7 mirror of lbTel3.
            lbTel7.Text = "36"
            tb2.Text = "gemak"
            tbx.Visible = True
        ElseIf lbTel7.Text = "36" Then
            lbTel7.Text = "37"
            tb2.Text = "gemakk"
            tbx.Visible = True
        ElseIf lbTel7.Text = "40" Then
            lbTel7.Text = "41"
            tb2.Text = "gemakkelijk"
            tbx.Visible = True
        ElseIf lbTel7.Text = "99" Then
            lbTel7.Text = "100"
            tb5.Text = "onderzoek"
            tbx.Visible = True
        ElseIf lbTel7.Text = "120" Then
            lbTel7.Text = "131"
            tb1.Text = "belachelijk"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "39" Then
            lbTel8.Text = "40"
            tb2.Text = "verschrik"
            tbx.Visible = True

        ElseIf lbTel8.Text = "40" Then
            lbTel8.Text = "41"
            tb2.Text = "verschrikk"
            tbx.Visible = True

        ElseIf lbTel8.Text = "44" Then
            lbTel8.Text = "45"
            tb2.Text = "verschrikkelijk"
            tbx.Visible = True
        ElseIf lbTel8.Text = "82" Then
            ' Twin of the lbTel4 completion at 82: the same jump to 91 and the same two-star
            ' rating.
            lbTel8.Text = "91"
            tb4.Text = "waarschijnlijk"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "41" Then
            ' The lbTel9 branches mirror lbTel5 at 41, 54 and 79, with the same words and rows.
            lbTel9.Text = "42"
            tb2.Text = "onschadelijk"
            tbx.Visible = True
        ElseIf lbTel9.Text = "54" Then
            lbTel9.Text = "55"
            tb3.Text = "blik"
            tbx.Visible = True
        ElseIf lbTel9.Text = "79" Then
            lbTel9.Text = "80"
            tb4.Text = "belangrijk"
            tbx.Visible = True

        Else
            ' Reached when no counter holds one of the k steps listed above. Nothing is advanced
            ' or rewritten, so the same step is judged again on the next click.
            fout1b.Visible = True
            foutx.Visible = True

        End If

    End Sub
End Class
