' Handles a click on lb6x as one answer in a step-by-step exercise whose progress is kept as text
' in two counter labels, lbTel5 and lbTel6. lbTel5 is tested first: on a matching step the handler
' writes "2" or "3" into a fixed label, moves lbTel5 to the next step and shows goedx plus one of
' goed1b, goed2b or goed3b. Six lbTel5 steps instead show a personalised hint in raad3 and do not
' advance. lbTel6 is checked only when no lbTel5 case matched: a match writes "+" and advances.
' Any other state shows fout1b and foutx.
Imports System.Data.SqlServerCe

Partial Public Class plus_min_10
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The steps are matched as exact strings, so the label text must hold the bare number. Because
    ''' the branches form one ElseIf chain, at most one runs per click. For example, with lbTel5 at
    ''' "43" a click writes lb45 and sets "44". Only the next click reaches the "44" case, which
    ''' writes lb46.
    ''' </summary>
    Private Sub lb6x_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lb6x.Click


        ' The lbTel5 cases come in three blocks spaced 50 apart (3–44, 53–94, 103–144). Each block
        ' writes the same ten labels in the same order. The middle block writes "3" and the outer
        ' two write "2".
        If lbTel5.Text = "3" Then ' 54 = 55
            lbTel5.Text = "4"
            lb5.Text = "2"
            ' Only this first step of the first block moves spl25. The matching steps 53 and 103
            ' leave it where it is.
            spl25.Location = New Point(543, 161)
            ' This handler only ever sets the goed and fout indicators to visible and never hides
            ' them.
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "5" Then  ' 56 = 57
            lbTel5.Text = "6"
            lb8.Text = "2"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "11" Then   '  62 = 63
            lbTel5.Text = "12"
            lb11.Text = "2"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "15" Then    '  =  67
            lbTel5.Text = "16"
            lb18.Text = "2"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "22" Then   '   73 = 74
            lbTel5.Text = "23"
            lb23.Text = "2"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "26" Then    '   =   77
            ' The counter jumps from 26 to 31 here. No case in this handler matches 27–30, so a
            ' click on those steps falls through to the lbTel6 checks or the error branch. The
            ' jumps 36→41, 76→81, 86→91, 126→131 and 136→141 skip values in the same way.
            lbTel5.Text = "31"
            lb30.Text = "2"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "32" Then   '   83= 84
            lbTel5.Text = "33"
            lb33.Text = "2"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "36" Then   '    87
            lbTel5.Text = "41"
            lb40.Text = "2"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "43" Then   '    94
            ' Steps 43 and 44 are consecutive. Two correct clicks on this label in a row therefore
            ' fill lb45 and then lb46, and the second click shows goed2b instead of goed1b.
            lbTel5.Text = "44"
            lb45.Text = "2"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "44" Then   '    95
            lbTel5.Text = "45"
            lb46.Text = "2"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "53" Then   '  104 = 105
            ' This case restarts the sequence of target labels from lb5 with a new digit. It
            ' mirrors the "3" case 50 steps earlier.
            lbTel5.Text = "54"
            lb5.Text = "3"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "55" Then   '  106 = 107
            lbTel5.Text = "56"
            lb8.Text = "3"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "61" Then   '  112
            lbTel5.Text = "62"
            lb11.Text = "3"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "65" Then   '  116
            lbTel5.Text = "66"
            lb18.Text = "3"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "72" Then   '  123 = 124
            lbTel5.Text = "73"
            lb23.Text = "3"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "76" Then   '  127
            lbTel5.Text = "81"
            lb30.Text = "3"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "82" Then   '  133 = 134
            lbTel5.Text = "83"
            lb33.Text = "3"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "86" Then   '   137
            lbTel5.Text = "91"
            lb40.Text = "3"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "93" Then  '  144
            lbTel5.Text = "94"
            lb45.Text = "3"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "94" Then   ' 145
            lbTel5.Text = "95"
            lb46.Text = "3"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "103" Then   ' 154 = 155
            ' The third block returns to writing "2" into the same labels as the first block.
            lbTel5.Text = "104"
            lb5.Text = "2"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "105" Then  '  156 = 157
            lbTel5.Text = "106"
            lb8.Text = "2"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "111" Then  '  162
            lbTel5.Text = "112"
            lb11.Text = "2"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "115" Then  '  166
            lbTel5.Text = "116"
            lb18.Text = "2"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "122" Then  '  173 = 174
            lbTel5.Text = "123"
            lb23.Text = "2"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "126" Then  '  177
            lbTel5.Text = "131"
            lb30.Text = "2"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "132" Then  '  183 = 184
            lbTel5.Text = "133"
            lb33.Text = "2"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "136" Then   '  187
            lbTel5.Text = "141"
            lb40.Text = "2"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "143" Then  '  194
            lbTel5.Text = "144"
            lb45.Text = "2"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "144" Then  '  195
            lbTel5.Text = "145"
            lb46.Text = "2"
            goed2b.Visible = True
            goedx.Visible = True
            ' overbrugging met hulp
        ElseIf lbTel5.Text = "25" Or lbTel5.Text = "34" Or lbTel5.Text = "75" Or lbTel5.Text = "84" Or lbTel5.Text = "125" Or lbTel5.Text = "134" Then '  126 = 127 
            ' This case sits before every lbTel6 check, so when lbTel5 holds one of these six
            ' values no lbTel6 case can run. lbTel5 is left unchanged, so each further click shows
            ' the same message again.
            raad3.Visible = True
            hulp1b.Visible = False
            ' The message includes the current text of tbNaam, so the name is read at click time.
            raad3.Text = "Dat kan, " & tbNaam.Text & ", maar hier moet de vorige oefening anders."

            ' start normale 2de term
        ElseIf lbTel6.Text = "21" Then
            lbTel6.Text = "22"
            lb32.Text = "+"
            goed1b.Visible = True
            goedx.Visible = True
            ' start normale 3de term
        ElseIf lbTel6.Text = "24" Then
            ' Worked case: with lbTel6 at "24", a click writes lb39 and sets "31". The next click
            ' then matches the "31" case below, writes lb42 and sets "32". This means two clicks
            ' on lb6x in a row both count as correct.
            lbTel6.Text = "31"
            lb39.Text = "+"
            goed2b.Visible = True
            goedx.Visible = True
            ' start normale 4de term
        ElseIf lbTel6.Text = "31" Then
            lbTel6.Text = "32"
            lb42.Text = "+"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "34" Then
            ' Jumping from 34 to 41 closes this block. The next block begins at 61, so steps 42–60
            ' have no case here.
            lbTel6.Text = "41"
            lb49.Text = "+"
            ' goed3b appears only on the last step of each lbTel6 block. The earlier steps
            ' alternate between goed1b and goed2b.
            goed3b.Visible = True
            goedx.Visible = True

            ' 2de oef
        ElseIf lbTel6.Text = "61" Then
            lbTel6.Text = "62"
            lb32.Text = "+"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "64" Then
            ' The same layout repeats at offset 40: first-step jump, the "71" continuation, then
            ' the closing jump to "81".
            lbTel6.Text = "71"
            lb39.Text = "+"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "71" Then
            lbTel6.Text = "72"
            lb42.Text = "+"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "74" Then
            lbTel6.Text = "81"
            lb49.Text = "+"
            goed3b.Visible = True
            goedx.Visible = True

            ' 3de oef
        ElseIf lbTel6.Text = "101" Then
            lbTel6.Text = "102"
            lb32.Text = "+"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "104" Then
            lbTel6.Text = "111"
            lb39.Text = "+"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "111" Then
            lbTel6.Text = "112"
            lb42.Text = "+"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "114" Then
            lbTel6.Text = "121"
            lb49.Text = "+"
            goed3b.Visible = True
            goedx.Visible = True

            ' 4de oef
        ElseIf lbTel6.Text = "141" Then
            lbTel6.Text = "142"
            lb32.Text = "+"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "144" Then
            lbTel6.Text = "151"
            lb39.Text = "+"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "151" Then
            lbTel6.Text = "152"
            lb42.Text = "+"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "154" Then
            lbTel6.Text = "161"
            lb49.Text = "+"
            goed3b.Visible = True
            goedx.Visible = True

            ' 5de oef
        ElseIf lbTel6.Text = "181" Then
            lbTel6.Text = "182"
            lb32.Text = "+"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "184" Then
            lbTel6.Text = "191"
            lb39.Text = "+"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "191" Then
            lbTel6.Text = "192"
            lb42.Text = "+"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "194" Then
            ' Step 201 is the last value this handler sets for lbTel6, and no case here matches
            ' it.
            lbTel6.Text = "201"
            lb49.Text = "+"
            goed3b.Visible = True
            goedx.Visible = True

        Else
            ' Neither counter changes on a wrong click, so the learner stays on the same step and
            ' can try again.
            fout1b.Visible = True
            foutx.Visible = True
        End If
    End Sub

End Class
