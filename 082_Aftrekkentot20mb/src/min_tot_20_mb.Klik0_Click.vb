' Handles a click on Klik0 by walking one long If/ElseIf chain over the texts of lbTel1 through
' lbTel5, where the first label holding one of a fixed set of values wins and no later label is
' examined. A matching label is advanced by one and a goed marker plus goedx are made visible.
' When nothing steps, the texts of lbTel5 and of tot10b or af10b decide between a fout1b message
' with a prompt in raadx and showing all three fout markers. Tellerstand is read before and after
' the chain, and any difference, together with aan's visibility, decides whether a sound file is
' assigned to audio. The handler only ever sets Visible to True and never hides a control.
Partial Public Class min_tot_20_mb
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The labels are compared as strings, not numbers, so a text such as "06" or " 6" matches no
    ''' stepping branch and falls through to the error branches at the end.
    ''' </summary>
    Private Sub Klik0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik0.Click
        ' This snapshot is taken before any label can change, so that comparing it with a second
        ' call after the chain shows whether a branch altered what Tellerstand reports.
        Dim tellersVoor As String = Tellerstand()
        ' lbTel1 steps on every value ending in 6, from 6 to 96. For example, lbTel1 = "26"
        ' becomes "27", goed2a and goedx appear, and the chain stops there even if lbTel2 would
        ' also have matched.
        If lbTel1.Text = "6" Then
            lbTel1.Text = "7"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "16" Then
            lbTel1.Text = "17"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "26" Then
            lbTel1.Text = "27"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "36" Then
            lbTel1.Text = "37"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "46" Then
            lbTel1.Text = "47"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "56" Then
            lbTel1.Text = "57"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "66" Then
            lbTel1.Text = "67"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "76" Then
            lbTel1.Text = "77"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "86" Then
            lbTel1.Text = "87"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "96" Then
            lbTel1.Text = "97"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "6" Then
            ' lbTel2 is reached only when lbTel1 matched none of its ten values. Only the 6-ending
            ' values with an even tens digit step here, so lbTel2 = "16" matches nothing and the
            ' chain moves on to lbTel3.
            lbTel2.Text = "7"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "26" Then
            lbTel2.Text = "27"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "46" Then
            lbTel2.Text = "47"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "66" Then
            lbTel2.Text = "67"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "86" Then
            lbTel2.Text = "87"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "15" Then
            ' Values ending in 5 with an odd tens digit step to the next number and show goed1a
            ' instead of goed2a. For example, lbTel1 = "5" and lbTel2 = "35" give lbTel2 = "36"
            ' with goed1a and goedx visible.
            lbTel2.Text = "16"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "35" Then
            lbTel2.Text = "36"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "55" Then
            lbTel2.Text = "56"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "75" Then
            lbTel2.Text = "76"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "95" Then
            lbTel2.Text = "96"
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "6" Then
            ' lbTel3 uses the same ten values and the same markers as lbTel1, and it is checked
            ' only when neither lbTel1 nor lbTel2 matched.
            lbTel3.Text = "7"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "16" Then
            lbTel3.Text = "17"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "26" Then
            lbTel3.Text = "27"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "36" Then
            lbTel3.Text = "37"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "46" Then
            lbTel3.Text = "47"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "56" Then
            lbTel3.Text = "57"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "66" Then
            lbTel3.Text = "67"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "76" Then
            lbTel3.Text = "77"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "86" Then
            lbTel3.Text = "87"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "96" Then
            lbTel3.Text = "97"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "3" Then
            ' lbTel4 steps the values ending in 3, from 3 to 93, and shows goed1a, the same marker
            ' used for lbTel2's 5-ending values.
            lbTel4.Text = "4"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "13" Then
            lbTel4.Text = "14"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "23" Then
            lbTel4.Text = "24"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "33" Then
            lbTel4.Text = "34"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "43" Then
            lbTel4.Text = "44"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "53" Then
            lbTel4.Text = "54"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "63" Then
            lbTel4.Text = "64"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "73" Then
            lbTel4.Text = "74"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "83" Then
            lbTel4.Text = "84"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "93" Then
            lbTel4.Text = "94"
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "2" Then
            ' lbTel5 has two stepping groups: values ending in 2 show goed2b, and values ending in
            ' 3 show goed1b. The two sets do not overlap, so their order does not change which
            ' branch runs.
            lbTel5.Text = "3"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "12" Then
            lbTel5.Text = "13"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "22" Then
            lbTel5.Text = "23"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "32" Then
            lbTel5.Text = "33"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "42" Then
            lbTel5.Text = "43"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "52" Then
            lbTel5.Text = "53"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "62" Then
            lbTel5.Text = "63"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "72" Then
            lbTel5.Text = "73"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "82" Then
            lbTel5.Text = "83"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "92" Then
            lbTel5.Text = "93"
            goed2b.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "3" Then
            ' A label stepped here ends up ending in 4. On a later click it can reach the af10b
            ' checks below if no earlier label matches and af10b reads "?".
            lbTel5.Text = "4"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "13" Then
            lbTel5.Text = "14"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "23" Then
            lbTel5.Text = "24"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "33" Then
            lbTel5.Text = "34"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "43" Then
            lbTel5.Text = "44"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "53" Then
            lbTel5.Text = "54"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "63" Then
            lbTel5.Text = "64"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "73" Then
            lbTel5.Text = "74"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "83" Then
            lbTel5.Text = "84"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "93" Then
            lbTel5.Text = "94"
            goed1b.Visible = True
            goedx.Visible = True

            'Vanaf hier wordt de controle uitgevoerd indien foutieve getallen worden
            'doorgegeven. Elke fout bestaat uit elke plaats, welke wel (of niet) juist is
            'ingevuld.
        ElseIf lbTel5.Text = "1" And tot10b.Text = "?" _
        Or lbTel5.Text = "11" And tot10b.Text = "?" _
        Or lbTel5.Text = "21" And tot10b.Text = "?" _
        Or lbTel5.Text = "31" And tot10b.Text = "?" _
        Or lbTel5.Text = "41" And tot10b.Text = "?" _
        Or lbTel5.Text = "51" And tot10b.Text = "?" _
        Or lbTel5.Text = "61" And tot10b.Text = "?" _
        Or lbTel5.Text = "71" And tot10b.Text = "?" _
        Or lbTel5.Text = "81" And tot10b.Text = "?" _
        Or lbTel5.Text = "91" And tot10b.Text = "?" Then

            ' And binds tighter than Or, so each line pairs one lbTel5 value with tot10b = "?".
            ' Only 1 through 91 are listed. Both sides of And and Or are always evaluated, which
            ' matters only if a side has effects; here they are plain comparisons.
            fout1b.Visible = True
            ' Every value in this group gets the same hint text, unlike the af10b group, where
            ' each value gets its own prompt in raadx.
            raadx.Text = "Ik doe af tot 10 !"
            foutx.Visible = True
        ElseIf lbTel5.Text = "4" And af10b.Text = "?" Then

            ' Each value ending in 4 has its own raadx prompt, and it is reached only when af10b
            ' is "?". With any other af10b text the value falls to the final Else. For example,
            ' lbTel5 = "14" and af10b = "?" show fout1b and foutx and set raadx to "9  is  5  en
            ' ?".
            fout1b.Visible = True
            raadx.Text = "5  is  2  en  ?"
            foutx.Visible = True
        ElseIf lbTel5.Text = "14" And af10b.Text = "?" Then

            fout1b.Visible = True
            raadx.Text = "9  is  5  en  ?"
            foutx.Visible = True
        ElseIf lbTel5.Text = "24" And af10b.Text = "?" Then

            fout1b.Visible = True
            raadx.Text = "8  is  7  en  ?"
            foutx.Visible = True
        ElseIf lbTel5.Text = "34" And af10b.Text = "?" Then

            fout1b.Visible = True
            raadx.Text = "7  is  1  en  ?"
            foutx.Visible = True
        ElseIf lbTel5.Text = "44" And af10b.Text = "?" Then

            fout1b.Visible = True
            raadx.Text = "8  is  6  en  ?"
            foutx.Visible = True
        ElseIf lbTel5.Text = "54" And af10b.Text = "?" Then

            fout1b.Visible = True
            raadx.Text = "7  is  3  en  ?"
            foutx.Visible = True
        ElseIf lbTel5.Text = "64" And af10b.Text = "?" Then

            fout1b.Visible = True
            raadx.Text = "5  is  1  en  ?"
            foutx.Visible = True
        ElseIf lbTel5.Text = "74" And af10b.Text = "?" Then

            fout1b.Visible = True
            raadx.Text = "6  is  4  en  ?"
            foutx.Visible = True
        ElseIf lbTel5.Text = "84" And af10b.Text = "?" Then
            fout1b.Visible = True
            raadx.Text = "8  is  2  en  ?"
            foutx.Visible = True
        ElseIf lbTel5.Text = "94" And af10b.Text = "?" Then

            fout1b.Visible = True
            raadx.Text = "9  is  1  en  ?"
            foutx.Visible = True
        Else

            ' This is the catch-all for every combination not listed above, including labels with
            ' unexpected text. It shows all three fout markers and foutx and changes no label text
            ' and no raadx text.
            fout1a.Visible = True
            fout1b.Visible = True
            fout1c.Visible = True
            foutx.Visible = True
        End If

        ' aan's visibility is the sound switch. This test sits after the whole chain, so goed3.wav
        ' is assigned only when a label was stepped.
        If aan.Visible = True And Tellerstand() <> tellersVoor Then
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed3.wav"
        End If

    End Sub

End Class
