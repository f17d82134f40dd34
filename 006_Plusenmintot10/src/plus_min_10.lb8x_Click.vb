' Handles clicks on lb8x as one answer step in a sequenced exercise, driven by two text counters,
' lbTel5 and lbTel6, that hold the step expected next. When a counter holds one of the listed step
' values, the click is accepted: the counter moves on, a fixed symbol ("7", "8", "9" or "=") is
' written into the board label for that step, and goedx is shown together with either goed1b or
' goed2b. lbTel5 is tested in full before lbTel6, so when both hold listed values only lbTel5
' advances. A few lbTel6 values show a hint containing the tbNaam text instead, and any other
' state shows fout1b and foutx and leaves both counters as they were.
Partial Public Class plus_min_10
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The counters are compared as exact strings, so a value such as "01" or " 1" matches no
    ''' branch and falls through to the error case. Each accepted click changes exactly one counter
    ''' and one board label.
    ''' </summary>
    Private Sub lb8x_Click(sender As System.Object, e As System.EventArgs) Handles lb8x.Click
        ' lbTel5 steps come in three runs of ten that are 50 apart: 1 to 45 place "7", 51 to 95
        ' place "8", and 101 to 145 place "9". Each run fills the same labels in the same order:
        ' lb1, lb6, lb15, lb16, lb25, lb26, lb31, lb38, lb41, lb48.
        If lbTel5.Text = "1" Then
            ' Every lbTel5 branch advances the counter by exactly one. Values between the listed
            ' ones, such as 2 and 3, are steps that this handler does not accept through lbTel5.
            lbTel5.Text = "2"
            lb1.Text = "7"

            ' Whether goed1b or goed2b appears is fixed per branch, while goedx appears on every
            ' accepted click; this handler only ever sets these labels visible and never hides
            ' them.
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "4" Then
            lbTel5.Text = "5"
            lb6.Text = "7"

            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "13" Then
            lbTel5.Text = "14"
            lb15.Text = "7"

            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "14" Then
            lbTel5.Text = "15"
            lb16.Text = "7"

            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "23" Then
            lbTel5.Text = "24"
            lb25.Text = "7"

            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "24" Then
            lbTel5.Text = "25"
            lb26.Text = "7"

            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "31" Then
            lbTel5.Text = "32"
            lb31.Text = "7"

            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "35" Then
            lbTel5.Text = "36"
            lb38.Text = "7"

            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "41" Then
            lbTel5.Text = "42"
            lb41.Text = "7"

            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "45" Then
            lbTel5.Text = "46"
            lb48.Text = "7"

            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "51" Then
            ' This is the "1" step one run later: the counter goes from 51 to 52, and lb1, which
            ' received "7" in the first run, is overwritten with "8".
            lbTel5.Text = "52"
            lb1.Text = "8"

            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "54" Then
            lbTel5.Text = "55"
            lb6.Text = "8"

            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "63" Then
            lbTel5.Text = "64"
            lb15.Text = "8"

            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "64" Then
            lbTel5.Text = "65"
            lb16.Text = "8"

            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "73" Then
            lbTel5.Text = "74"
            lb25.Text = "8"

            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "74" Then
            lbTel5.Text = "75"
            lb26.Text = "8"

            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "81" Then
            lbTel5.Text = "82"
            lb31.Text = "8"

            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "85" Then
            lbTel5.Text = "86"
            lb38.Text = "8"

            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "91" Then
            lbTel5.Text = "92"
            lb41.Text = "8"

            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "95" Then
            lbTel5.Text = "96"
            lb48.Text = "8"

            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "101" Then
            ' This is the third and last lbTel5 run. After 145 becomes 146, lbTel5 matches no
            ' branch, so later clicks are judged by lbTel6 alone.
            lbTel5.Text = "102"
            lb1.Text = "9"

            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "104" Then
            lbTel5.Text = "105"
            lb6.Text = "9"

            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "113" Then
            lbTel5.Text = "114"
            lb15.Text = "9"

            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "114" Then
            lbTel5.Text = "115"
            lb16.Text = "9"

            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "123" Then
            lbTel5.Text = "124"
            lb25.Text = "9"

            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "124" Then
            lbTel5.Text = "125"
            lb26.Text = "9"

            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "131" Then
            lbTel5.Text = "132"
            lb31.Text = "9"

            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "135" Then
            lbTel5.Text = "136"
            lb38.Text = "9"

            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "141" Then
            lbTel5.Text = "142"
            lb41.Text = "9"

            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "145" Then
            lbTel5.Text = "146"
            lb48.Text = "9"

            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "1" Then
            lbTel6.Text = "2"
            lb12.Text = "="

            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "4" Then
            ' Unlike most branches, this one jumps the counter by seven, from 4 to 11, skipping 5
            ' through 10; the same jump happens from 14 to 21 and in every later run, for example
            ' 44 to 51. Because 11 is itself listed, an immediate second click on lb8x is also
            ' accepted and writes lb22.
            lbTel6.Text = "11"
            lb19.Text = "="

            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "11" Then
            lbTel6.Text = "12"
            lb22.Text = "="

            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "14" Then
            lbTel6.Text = "21"
            lb29.Text = "="

            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "22" Then
            ' Because 22 and 23 are consecutive listed values, two clicks in a row fill lb34 and
            ' then lb37. The pair 32 and 33 works the same way for lb44 and lb47.
            lbTel6.Text = "23"
            lb34.Text = "="

            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "23" Then
            lbTel6.Text = "24"
            lb37.Text = "="

            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "32" Then
            lbTel6.Text = "33"
            lb44.Text = "="

            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "33" Then
            lbTel6.Text = "34"
            lb47.Text = "="

            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "41" Then
            lbTel6.Text = "42"
            lb12.Text = "="

            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "44" Then
            ' For example, with lbTel5 at "51" and lbTel6 at "44", the lbTel5 "51" branch runs
            ' first, only lb1 changes, and lbTel6 stays at 44. lbTel6 advances only once lbTel5
            ' holds an unlisted value.
            lbTel6.Text = "51"
            lb19.Text = "="

            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "51" Then
            lbTel6.Text = "52"
            lb22.Text = "="

            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "54" Then
            lbTel6.Text = "61"
            lb29.Text = "="

            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "62" Then
            lbTel6.Text = "63"
            lb34.Text = "="

            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "63" Then
            lbTel6.Text = "64"
            lb37.Text = "="

            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "72" Then
            lbTel6.Text = "73"
            lb44.Text = "="

            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "73" Then
            lbTel6.Text = "74"
            lb47.Text = "="

            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "81" Then
            lbTel6.Text = "82"
            lb12.Text = "="

            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "84" Then
            lbTel6.Text = "91"
            lb19.Text = "="

            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "91" Then
            lbTel6.Text = "92"
            lb22.Text = "="

            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "94" Then
            lbTel6.Text = "101"
            lb29.Text = "="

            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "102" Then
            lbTel6.Text = "103"
            lb34.Text = "="

            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "103" Then
            lbTel6.Text = "104"
            lb37.Text = "="

            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "112" Then
            lbTel6.Text = "113"
            lb44.Text = "="

            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "113" Then
            lbTel6.Text = "114"
            lb47.Text = "="

            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "121" Then
            lbTel6.Text = "122"
            lb12.Text = "="

            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "124" Then
            lbTel6.Text = "131"
            lb19.Text = "="

            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "131" Then
            lbTel6.Text = "132"
            lb22.Text = "="

            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "134" Then
            lbTel6.Text = "141"
            lb29.Text = "="

            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "142" Then
            lbTel6.Text = "143"
            lb34.Text = "="

            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "143" Then
            lbTel6.Text = "144"
            lb37.Text = "="

            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "152" Then
            lbTel6.Text = "153"
            lb44.Text = "="

            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "153" Then
            lbTel6.Text = "154"
            lb47.Text = "="

            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "161" Then
            lbTel6.Text = "162"
            lb12.Text = "="

            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "164" Then
            lbTel6.Text = "171"
            lb19.Text = "="

            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "171" Then
            lbTel6.Text = "172"
            lb22.Text = "="

            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "174" Then
            lbTel6.Text = "181"
            lb29.Text = "="

            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "182" Then
            lbTel6.Text = "183"
            lb34.Text = "="

            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "183" Then
            lbTel6.Text = "184"
            lb37.Text = "="

            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "192" Then
            lbTel6.Text = "193"
            lb44.Text = "="

            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "193" Then
            ' This is the final accepted step of the last lbTel6 run. The resulting value 194 is
            ' not in the hint list below, so later clicks reach the error branch.
            lbTel6.Text = "194"
            lb47.Text = "="

            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "3" Or lbTel6.Text = "13" Or lbTel6.Text = "43" Or _
            lbTel6.Text = "53" Or lbTel6.Text = "83" Or lbTel6.Text = "93" Or _
            lbTel6.Text = "123" Or lbTel6.Text = "133" Or lbTel6.Text = "163" Or lbTel6.Text = "173" Then
            ' In each lbTel6 run, the values 3 and 13 past the run start are treated as a
            ' recognised answer given in the wrong place. A hint is shown instead of the error and
            ' neither counter moves, so every click shows the same hint while the counters stay as
            ' they are.
            raad3.Visible = True
            ' When hulp1b is hidden and raad3 is shown, neither goedx nor foutx is touched in this
            ' case.
            hulp1b.Visible = False
            ' The message is rebuilt on each such click from the current tbNaam text, so a name
            ' changed between clicks appears in the next hint.
            raad3.Text = "Dat kan, " & tbNaam.Text & ", maar hier moet de vorige oefening anders."
        Else
            ' Every state not matched above ends here, including counters whose text is not a
            ' number at all. The counters are left unchanged, so repeating the click repeats the
            ' error.
            fout1b.Visible = True
            foutx.Visible = True
        End If
    End Sub
End Class
