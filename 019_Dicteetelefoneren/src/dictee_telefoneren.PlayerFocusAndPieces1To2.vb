' Runs two pieces of a dictation exercise form. When the audio player gets focus, it greets the
' pupil by name, starts Timer80 and moves focus to one of five word boxes, chosen from lbTel7 to
' lbTel10. The syllable buttons puz1 and puz2 drive step counters held as text in lbTel1 and
' lbTel2. A click that matches a listed counter value advances that counter and writes a syllable
' into one of the slots puz1a to puz5a; if it finishes a word, it also shows goed1 or goed2 with
' goedx. Any other click shows fout1 and foutx, so the labels are state shared by every handler
' that reads them.
Imports System.Data.SqlServerCe
Partial Public Class dictee_telefoneren
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fires each time the audio player control receives focus, so the prompt and the focus jump
    ''' are repeated whenever the pupil returns to the player.
    ''' </summary>
    Private Sub audio_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles audio.Enter
        ' The pupil's name comes straight from tbNaam. If it is empty, the sentence starts with
        ' the comma.
        raad0.Text = tbNaam.Text + ", luister goed naar het woord."
        ' Timer80 is only switched on here; this handler does not reset its interval or stop it.
        Timer80.Enabled = True
        ' The four labels are read as exact strings, and values 1 to 10 fold onto five boxes: a
        ' label holding "1" or "6" selects woord11, "2" or "7" selects woord21, and so on. The
        ' branches are tested in order across all four labels at once, so if lbTel8 is "2" and
        ' lbTel10 is "1", the first branch wins and woord11 gets focus. Because Or does not
        ' short-circuit, every comparison in a condition is evaluated.
        If lbTel7.Text = "1" Or lbTel8.Text = "1" Or lbTel9.Text = "1" Or lbTel10.Text = "1" Or lbTel7.Text = "6" Or lbTel8.Text = "6" Or lbTel9.Text = "6" Or lbTel10.Text = "6" Then
            woord11.Focus()
        ElseIf lbTel7.Text = "2" Or lbTel8.Text = "2" Or lbTel9.Text = "2" Or lbTel10.Text = "2" Or lbTel7.Text = "7" Or lbTel8.Text = "7" Or lbTel9.Text = "7" Or lbTel10.Text = "7" Then
            woord21.Focus()
        ElseIf lbTel7.Text = "3" Or lbTel8.Text = "3" Or lbTel9.Text = "3" Or lbTel10.Text = "3" Or lbTel7.Text = "8" Or lbTel8.Text = "8" Or lbTel9.Text = "8" Or lbTel10.Text = "8" Then
            woord31.Focus()
        ElseIf lbTel7.Text = "4" Or lbTel8.Text = "4" Or lbTel9.Text = "4" Or lbTel10.Text = "4" Or lbTel7.Text = "9" Or lbTel8.Text = "9" Or lbTel9.Text = "9" Or lbTel10.Text = "9" Then
            woord41.Focus()
        ElseIf lbTel7.Text = "5" Or lbTel8.Text = "5" Or lbTel9.Text = "5" Or lbTel10.Text = "5" Or lbTel7.Text = "10" Or lbTel8.Text = "10" Or lbTel9.Text = "10" Or lbTel10.Text = "10" Then
            woord51.Focus()
        End If
    End Sub

    ''' <summary>
    ''' A state machine keyed on the counter text. lbTel1 is tested first, and lbTel2 is only
    ''' consulted when lbTel1 holds none of the listed values. So if both counters hold listed
    ''' values at the same time, only lbTel1 advances.
    ''' </summary>
    Private Sub puz1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles puz1.Click
        ' An ordinary step adds one to the counter, writes the syllable into the slot given by the
        ' code, and hides fout1 and raad3. Example: lbTel1 at "3" becomes "4" and puz3a shows
        ' "fo". A second click on puz1 while lbTel1 is "4" matches nothing in either chain and
        ' falls to the Else branch.
        If lbTel1.Text = "3" Then
            lbTel1.Text = "4"
            puz3a.Text = "fo"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "14" Then
            lbTel1.Text = "15"
            puz4a.Text = "lij"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "22" Then
            lbTel1.Text = "23"
            puz2a.Text = "gis"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "34" Then
            lbTel1.Text = "35"
            puz4a.Text = "nis"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "44" Then
            lbTel1.Text = "51"
            puz4a.Text = "ken"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "52" Then
            lbTel1.Text = "53"
            puz2a.Text = "la"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "62" Then
            lbTel1.Text = "63"
            puz2a.Text = "vol"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "73" Then
            lbTel1.Text = "74"
            puz3a.Text = "stel"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "84" Then
            lbTel1.Text = "91"
            puz4a.Text = "ling"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "94" Then
            lbTel1.Text = "95"
            puz4a.Text = "vul"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "103" Then
            lbTel1.Text = "104"
            puz3a.Text = "len"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "114" Then
            lbTel1.Text = "115"
            puz4a.Text = "lij"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "122" Then
            lbTel1.Text = "123"
            puz2a.Text = "ve"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "133" Then
            lbTel1.Text = "141"
            puz3a.Text = "lijk"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "142" Then
            lbTel1.Text = "143"
            puz2a.Text = "slui"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "153" Then
            lbTel1.Text = "154"
            puz3a.Text = "ti"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "164" Then
            lbTel1.Text = "171"
            puz4a.Text = "gen"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "172" Then
            lbTel1.Text = "173"
            puz2a.Text = "wa"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "183" Then
            lbTel1.Text = "184"
            puz3a.Text = "pe"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "192" Then
            lbTel1.Text = "193"
            puz2a.Text = "li"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "3" Then
            lbTel2.Text = "4"
            puz3a.Text = "mid"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "13" Then
            lbTel2.Text = "14"
            puz3a.Text = "de"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "24" Then
            lbTel2.Text = "25"
            puz4a.Text = "lei"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "32" Then
            lbTel2.Text = "33"
            puz2a.Text = "lang"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "44" Then
            lbTel2.Text = "51"
            puz4a.Text = "gen"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "52" Then
            lbTel2.Text = "53"
            puz2a.Text = "slis"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "62" Then
            lbTel2.Text = "63"
            puz2a.Text = "van"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "75" Then
            lbTel2.Text = "81"
            puz5a.Text = "gen"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "84" Then
            lbTel2.Text = "85"
            puz4a.Text = "ni"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "92" Then
            lbTel2.Text = "93"
            puz2a.Text = "ter"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "104" Then
            lbTel2.Text = "111"
            puz4a.Text = "ring"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "113" Then
            lbTel2.Text = "114"
            puz3a.Text = "lin"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "124" Then
            lbTel2.Text = "131"
            puz4a.Text = "ge"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "132" Then
            lbTel2.Text = "133"
            puz2a.Text = "te"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "145" Then
            lbTel2.Text = "151"
            puz5a.Text = "vond"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "152" Then
            lbTel2.Text = "153"
            puz2a.Text = "dag"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "155" Then
            lbTel2.Text = "161"
            puz5a.Text = "dag"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "162" Then
            lbTel2.Text = "163"
            puz2a.Text = "in"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "174" Then
            lbTel2.Text = "175"
            puz4a.Text = "lin"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "182" Then
            lbTel2.Text = "183"
            puz2a.Text = "za"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "192" Then
            lbTel2.Text = "193"
            puz2a.Text = "de"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "193" Then
            lbTel2.Text = "194"
            puz3a.Text = "de"
            fout1.Visible = False
            raad3.Visible = False
        Else
            fout1.Visible = True
            foutx.Visible = True
            Exit Sub
        End If

        ' This is reached only after a right click and is gated on aan being visible. The file
        ' path is fixed and absolute.
        If aan.Visible = True Then
            audio1.URL = "C:\Cyrono-cd\Geluiden\Media\goed1.wav"
        End If

    End Sub

    ''' <summary>
    ''' Follows the same scheme as puz1_Click, with lbTel1 tested before lbTel2, but it uses a
    ''' different set of counter values. Each value therefore decides whether puz1 or puz2 is the
    ''' expected button at that step.
    ''' </summary>
    Private Sub puz2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles puz2.Click
        ' Example: lbTel1 at "5" is a finishing step. It jumps to "11", puts "ren" in puz5a and
        ' shows goed1 and goedx. At "11" neither lbTel1 nor lbTel2 matches in this handler, so a
        ' puz2 click there is rejected.
        If lbTel1.Text = "5" Then
            lbTel1.Text = "11"
            puz5a.Text = "ren"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "12" Then
            lbTel1.Text = "13"
            puz2a.Text = "mak"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "24" Then
            lbTel1.Text = "31"
            puz4a.Text = "ren"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "32" Then
            lbTel1.Text = "33"
            puz2a.Text = "beur"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "41" Then
            lbTel1.Text = "42"
            puz1a.Text = "on"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "54" Then
            lbTel1.Text = "61"
            puz4a.Text = "lijk"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "64" Then
            lbTel1.Text = "71"
            puz4a.Text = "de"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "72" Then
            lbTel1.Text = "73"
            puz2a.Text = "lang"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "82" Then
            lbTel1.Text = "83"
            puz2a.Text = "han"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "92" Then
            lbTel1.Text = "93"
            puz2a.Text = "me"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "101" Then
            lbTel1.Text = "102"
            puz1a.Text = "ver"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "112" Then
            lbTel1.Text = "113"
            puz2a.Text = "schrik"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "121" Then
            lbTel1.Text = "122"
            puz1a.Text = "ver"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "132" Then
            lbTel1.Text = "133"
            puz2a.Text = "schijn"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "141" Then
            lbTel1.Text = "142"
            puz1a.Text = "aan"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "152" Then
            lbTel1.Text = "153"
            puz2a.Text = "dach"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "161" Then
            lbTel1.Text = "162"
            puz1a.Text = "in"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "171" Then
            lbTel1.Text = "172"
            puz1a.Text = "vracht"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "181" Then
            lbTel1.Text = "182"
            puz1a.Text = "aard"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "195" Then
            lbTel1.Text = "200"
            puz5a.Text = "gent"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "2" Then
            lbTel2.Text = "3"
            puz2a.Text = "nees"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "11" Then
            lbTel2.Text = "12"
            puz1a.Text = "on"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "22" Then
            lbTel2.Text = "23"
            puz2a.Text = "sem"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "31" Then
            lbTel2.Text = "32"
            puz1a.Text = "be"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "42" Then
            lbTel2.Text = "43"
            puz2a.Text = "man"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "51" Then
            lbTel2.Text = "52"
            puz1a.Text = "be"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "64" Then
            lbTel2.Text = "65"
            puz4a.Text = "nis"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "72" Then
            lbTel2.Text = "73"
            puz2a.Text = "za"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "81" Then
            lbTel2.Text = "82"
            puz1a.Text = "ge"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "85" Then
            lbTel2.Text = "91"
            puz5a.Text = "ge"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "91" Then
            lbTel2.Text = "92"
            puz1a.Text = "ach"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "102" Then
            lbTel2.Text = "103"
            puz2a.Text = "be"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "111" Then
            lbTel2.Text = "112"
            puz1a.Text = "vluch"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "122" Then
            lbTel2.Text = "123"
            puz2a.Text = "zich"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "131" Then
            lbTel2.Text = "132"
            puz1a.Text = "plat"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "143" Then
            lbTel2.Text = "144"
            puz3a.Text = "dag"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "151" Then
            lbTel2.Text = "152"
            puz1a.Text = "zon"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "165" Then
            lbTel2.Text = "171"
            puz5a.Text = "gen"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "171" Then
            lbTel2.Text = "172"
            puz1a.Text = "te"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "184" Then
            lbTel2.Text = "191"
            puz4a.Text = "hand"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "195" Then
            lbTel2.Text = "196"
            puz5a.Text = "gen"
            fout1.Visible = False
            raad3.Visible = False
        Else
            fout1.Visible = True
            foutx.Visible = True
            Exit Sub
        End If

        ' This plays the same file as puz1 and likewise runs only after a right click when aan is visible.
        If aan.Visible = True Then
            audio1.URL = "C:\Cyrono-cd\Geluiden\Media\goed1.wav"
        End If


    End Sub

End Class
