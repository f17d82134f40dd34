' Runs two click-driven exercises on the slang form, with all progress kept as text in counter
' labels instead of fields. The puz5 and puz6 letter-tile handlers walk an ElseIf chain over
' lbTel1, then lbTel2, then (puz5 only) lbTel5. They act on the first counter whose text matches a
' listed step, write that tile's letter into one puz slot label and move the counter to the text
' the next click will test. A counter text ending in a dash marks that the same letter still goes
' into a second slot. The word-tile handlers lb1 to lb4 step a shared lbTel3 sequence or check the
' words in the lb2x to lb7x labels, emptying the clicked tile on success so that, once lbTel6 is
' nonzero, a repeat click only shows a notice.
Partial Public Class slang
    Inherits Form

    ''' <summary>
    ''' Handles a click on the puz5 letter tile. The branches are tried top to bottom and only the
    ''' first match runs, so while lbTel1 holds any value listed here the lbTel2 and lbTel5 steps
    ''' cannot be reached. Each ordinary step writes one letter into one slot label and sets the
    ''' counter to the next step's text, which is what the next tile click will test.
    ''' </summary>
    Private Sub puz5_Click(sender As Object, e As EventArgs) Handles puz5.Click

        ' All tests are exact string matches on the label text, so a counter reading "01" matches
        ' no lbTel1 step here. Example: lbTel1 "1" puts l into puz1a and becomes "2", which no
        ' branch in this handler lists.
        If lbTel1.Text = "1" Then
            lbTel1.Text = "2"
            puz1a.Text = "l"
            ' Hiding fout1 clears an error label left by an earlier wrong click and hiding raad3
            ' removes any earlier notice; every ordinary step in this handler repeats this pair.
            fout1.Visible = False
            raad3.Visible = False 'raad weghalen
        ElseIf lbTel1.Text = "7" Then
            lbTel1.Text = "8"
            puz2b.Text = "l"
            fout1.Visible = False
            raad3.Visible = False 'raad weghalen
        ElseIf lbTel1.Text = "14" Then
            lbTel1.Text = "15"
            puz4a.Text = "r"
            fout1.Visible = False
            raad3.Visible = False 'raad weghalen
        ElseIf lbTel1.Text = "18" Then
            lbTel1.Text = "19"
            puz3b.Text = "r"
            fout1.Visible = False
            raad3.Visible = False 'raad weghalen
        ElseIf lbTel1.Text = "23" Then
            lbTel1.Text = "23-"
            puz3a.Text = "a"
            fout1.Visible = False
            raad3.Visible = False 'raad weghalen
        ElseIf lbTel1.Text = "28" Then
            lbTel1.Text = "28-"
            puz3b.Text = "a"
            fout1.Visible = False
            raad3.Visible = False 'raad weghalen
        ElseIf lbTel1.Text = "23-" Then
            lbTel1.Text = "24"
            puz4a.Text = "a"
            fout1.Visible = False
            raad3.Visible = False 'raad weghalen
        ElseIf lbTel1.Text = "28-" Then
            lbTel1.Text = "29"
            puz4b.Text = "a"
            fout1.Visible = False
            raad3.Visible = False 'raad weghalen
        ElseIf lbTel1.Text = "32" Then
            lbTel1.Text = "32-"
            puz2a.Text = "o"
            fout1.Visible = False
            raad3.Visible = False 'raad weghalen
        ElseIf lbTel1.Text = "39" Then
            lbTel1.Text = "39-"
            puz4b.Text = "o"
            fout1.Visible = False
            raad3.Visible = False 'raad weghalen
        ElseIf lbTel1.Text = "32-" Then
            lbTel1.Text = "33"
            puz3a.Text = "o"
            fout1.Visible = False
            raad3.Visible = False 'raad weghalen
        ElseIf lbTel1.Text = "39-" Then
            lbTel1.Text = "40"
            puz5b.Text = "o"
            fout1.Visible = False
            raad3.Visible = False 'raad weghalen
        ElseIf lbTel1.Text = "43" Then
            lbTel1.Text = "44"
            puz3a.Text = "l"
            fout1.Visible = False
            raad3.Visible = False 'raad weghalen
        ElseIf lbTel1.Text = "47" Then
            lbTel1.Text = "48"
            puz2b.Text = "l"
            fout1.Visible = False
            raad3.Visible = False 'raad weghalen
        ElseIf lbTel1.Text = "51" Then
            lbTel1.Text = "52"
            puz1a.Text = "a"
            fout1.Visible = False
            raad3.Visible = False 'raad weghalen
        ElseIf lbTel1.Text = "58" Then
            lbTel1.Text = "59"
            puz3b.Text = "a"
            fout1.Visible = False
            raad3.Visible = False 'raad weghalen
        ElseIf lbTel1.Text = "63" Then
            lbTel1.Text = "64"
            puz3a.Text = "r"
            fout1.Visible = False
            raad3.Visible = False 'raad weghalen
        ElseIf lbTel1.Text = "67" Then
            lbTel1.Text = "68"
            puz2b.Text = "r"
            fout1.Visible = False
            raad3.Visible = False 'raad weghalen
        ElseIf lbTel1.Text = "73" Then
            lbTel1.Text = "74"
            puz3a.Text = "r"
            fout1.Visible = False
            raad3.Visible = False 'raad weghalen
        ElseIf lbTel1.Text = "78" Then
            lbTel1.Text = "79"
            puz3b.Text = "r"
            fout1.Visible = False
            raad3.Visible = False 'raad weghalen

        ElseIf lbTel1.Text = "83" Then
            lbTel1.Text = "83-"
            puz3a.Text = "o"
            fout1.Visible = False
            raad3.Visible = False 'raad weghalen
        ElseIf lbTel1.Text = "89" Then
            lbTel1.Text = "89-"
            puz4b.Text = "o"
            fout1.Visible = False
            raad3.Visible = False 'raad weghalen
        ElseIf lbTel1.Text = "83-" Then
            lbTel1.Text = "84"
            puz4a.Text = "o"
            fout1.Visible = False
            raad3.Visible = False 'raad weghalen
        ElseIf lbTel1.Text = "89-" Then
            lbTel1.Text = "90"
            puz5b.Text = "o"
            fout1.Visible = False
            raad3.Visible = False 'raad weghalen
        ElseIf lbTel1.Text = "93" Then
            lbTel1.Text = "93-"
            puz3a.Text = "e"
            fout1.Visible = False
            raad3.Visible = False 'raad weghalen
        ElseIf lbTel1.Text = "98" Then
            lbTel1.Text = "98-"
            puz3b.Text = "e"
            fout1.Visible = False
            raad3.Visible = False 'raad weghalen
        ElseIf lbTel1.Text = "93-" Then
            lbTel1.Text = "94"
            puz4a.Text = "e"
            fout1.Visible = False
            raad3.Visible = False 'raad weghalen
        ElseIf lbTel1.Text = "98-" Then
            lbTel1.Text = "99"
            puz4b.Text = "e"
            fout1.Visible = False
            raad3.Visible = False 'raad weghalen

        ElseIf lbTel1.Text = "114" Then
            lbTel1.Text = "115"
            puz4a.Text = "s"
            fout1.Visible = False
            raad3.Visible = False 'raad weghalen
        ElseIf lbTel1.Text = "116" Then
            lbTel1.Text = "117"
            puz1b.Text = "s"
            fout1.Visible = False
            raad3.Visible = False 'raad weghalen
        ElseIf lbTel1.Text = "121" Then
            lbTel1.Text = "122"
            puz1a.Text = "s"
            fout1.Visible = False
            raad3.Visible = False 'raad weghalen
        ElseIf lbTel1.Text = "130" Then
            lbTel1.Text = "131"
            puz5b.Text = "s"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "133" Then
            lbTel1.Text = "134"
            puz3a.Text = "r"
            fout1.Visible = False
            raad3.Visible = False 'raad weghalen
        ElseIf lbTel1.Text = "139" Then
            lbTel1.Text = "140"
            puz4b.Text = "r"
            fout1.Visible = False
            raad3.Visible = False 'raad weghalen
        ElseIf lbTel1.Text = "142" Then
            lbTel1.Text = "143"
            puz2a.Text = "t"
            fout1.Visible = False
            raad3.Visible = False 'raad weghalen
        ElseIf lbTel1.Text = "147" Then
            lbTel1.Text = "148"
            puz2b.Text = "t"
            fout1.Visible = False
            raad3.Visible = False 'raad weghalen

        ElseIf lbTel2.Text = "3" Then
            lbTel2.Text = "4"
            puz3a.Text = "r"
            fout1.Visible = False
            raad3.Visible = False 'raad weghalen
        ElseIf lbTel2.Text = "9" Then
            lbTel2.Text = "10"
            puz4b.Text = "r"
            fout1.Visible = False
            raad3.Visible = False 'raad weghalen
        ElseIf lbTel2.Text = "13" Then
            lbTel2.Text = "14"
            puz3a.Text = "r"
            fout1.Visible = False
            raad3.Visible = False 'raad weghalen
        ElseIf lbTel2.Text = "19" Then
            lbTel2.Text = "20"
            puz4b.Text = "r"
            fout1.Visible = False
            raad3.Visible = False 'raad weghalen
        ElseIf lbTel2.Text = "21" Then
            lbTel2.Text = "22"
            puz1a.Text = "s"
            fout1.Visible = False
            raad3.Visible = False 'raad weghalen
        ElseIf lbTel2.Text = "29" Then
            lbTel2.Text = "30"
            puz4b.Text = "s"
            fout1.Visible = False
            raad3.Visible = False 'raad weghalen
        ElseIf lbTel2.Text = "31" Then
            lbTel2.Text = "32"
            puz1a.Text = "s"
            fout1.Visible = False
            raad3.Visible = False 'raad weghalen
        ElseIf lbTel2.Text = "36" Then
            lbTel2.Text = "37"
            puz1b.Text = "s"
            fout1.Visible = False
            raad3.Visible = False 'raad weghalen
        ElseIf lbTel2.Text = "42" Then
            lbTel2.Text = "43"
            puz2a.Text = "t"
            fout1.Visible = False
            raad3.Visible = False 'raad weghalen
        ElseIf lbTel2.Text = "50" Then
            ' Step 50 is a closing step and writes puz6b, a slot no other step in this file
            ' writes.
            lbTel2.Text = "51"
            puz6b.Text = "t"
            goed3.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "62" Then
            lbTel2.Text = "63"
            puz2a.Text = "r"
            fout1.Visible = False
            raad3.Visible = False 'raad weghalen
        ElseIf lbTel2.Text = "69" Then
            lbTel2.Text = "70"
            puz4b.Text = "r"
            fout1.Visible = False
            raad3.Visible = False 'raad weghalen

        ElseIf lbTel2.Text = "85" Then
            lbTel2.Text = "86"
            puz5a.Text = "g"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "86" Then
            lbTel2.Text = "87"
            puz1b.Text = "g"
            fout1.Visible = False
            raad3.Visible = False 'raad weghalen

        ElseIf lbTel2.Text = "92" Then
            lbTel2.Text = "92-"
            puz2a.Text = "o"
            fout1.Visible = False
            raad3.Visible = False 'raad weghalen
        ElseIf lbTel2.Text = "99" Then
            lbTel2.Text = "99-"
            puz4b.Text = "o"
            fout1.Visible = False
            raad3.Visible = False 'raad weghalen
        ElseIf lbTel2.Text = "92-" Then
            lbTel2.Text = "93"
            puz3a.Text = "o"
            fout1.Visible = False
            raad3.Visible = False 'raad weghalen
        ElseIf lbTel2.Text = "99-" Then
            lbTel2.Text = "100"
            puz5b.Text = "o"
            fout1.Visible = False
            raad3.Visible = False 'raad weghalen
        ElseIf lbTel2.Text = "103" Then
            lbTel2.Text = "104"
            puz3a.Text = "r"
            fout1.Visible = False
            raad3.Visible = False 'raad weghalen
        ElseIf lbTel2.Text = "109" Then
            lbTel2.Text = "110"
            puz4b.Text = "r"
            fout1.Visible = False
            raad3.Visible = False 'raad weghalen
        ElseIf lbTel2.Text = "111" Then
            lbTel2.Text = "112"
            puz1a.Text = "s"
            fout1.Visible = False
            raad3.Visible = False 'raad weghalen
        ElseIf lbTel2.Text = "119" Then
            lbTel2.Text = "120"
            puz4b.Text = "s"
            fout1.Visible = False
            raad3.Visible = False 'raad weghalen
        ElseIf lbTel2.Text = "121" Then
            lbTel2.Text = "122"
            puz1a.Text = "t"
            fout1.Visible = False
            raad3.Visible = False 'raad weghalen
        ElseIf lbTel2.Text = "130" Then
            lbTel2.Text = "131"
            puz5b.Text = "t"
            goed3.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "133-" Then
            lbTel2.Text = "134"
            puz4a.Text = "e"
            fout1.Visible = False
            raad3.Visible = False 'raad weghalen
        ElseIf lbTel2.Text = "139-" Then
            lbTel2.Text = "140"
            puz5b.Text = "e"
            fout1.Visible = False
            raad3.Visible = False 'raad weghalen

        ElseIf lbTel2.Text = "144" Then
            lbTel2.Text = "144-"
            puz4a.Text = "o"
            fout1.Visible = False
            raad3.Visible = False 'raad weghalen
        ElseIf lbTel2.Text = "148" Then
            lbTel2.Text = "148-"
            puz3b.Text = "o"
            fout1.Visible = False
            raad3.Visible = False 'raad weghalen
        ElseIf lbTel2.Text = "144-" Then
            lbTel2.Text = "145"
            puz5a.Text = "o"
            fout1.Visible = False
            raad3.Visible = False 'raad weghalen
        ElseIf lbTel2.Text = "148-" Then
            lbTel2.Text = "149"
            puz4b.Text = "o"
            fout1.Visible = False
            raad3.Visible = False 'raad weghalen

        ElseIf lbTel5.Text = "3" Then
            lbTel5.Text = "4"
            puz3a.Text = "n"
            fout1.Visible = False
            raad3.Visible = False 'raad weghalen
        ElseIf lbTel5.Text = "9" Then
            lbTel5.Text = "10"
            puz4b.Text = "n"
            fout1.Visible = False
            raad3.Visible = False 'raad weghalen
        ElseIf lbTel5.Text = "12" Then
            lbTel5.Text = "13"
            puz2c.Text = "n"
            fout1.Visible = False
            raad3.Visible = False 'raad weghalen

        ElseIf lbTel5.Text = "18" Then
            lbTel5.Text = "19"
            puz3a.Text = "r"
            fout1.Visible = False
            raad3.Visible = False 'raad weghalen
        ElseIf lbTel5.Text = "24" Then
            lbTel5.Text = "25"
            puz4b.Text = "r"
            fout1.Visible = False
            raad3.Visible = False 'raad weghalen
        ElseIf lbTel5.Text = "28" Then
            lbTel5.Text = "29"
            puz3c.Text = "r"
            fout1.Visible = False
            raad3.Visible = False 'raad weghalen
        ElseIf lbTel5.Text = "33" Then
            lbTel5.Text = "34"
            puz3a.Text = "r"
            fout1.Visible = False
            raad3.Visible = False 'raad weghalen
        ElseIf lbTel5.Text = "39" Then
            lbTel5.Text = "40"
            puz4b.Text = "r"
            fout1.Visible = False
            raad3.Visible = False 'raad weghalen
        ElseIf lbTel5.Text = "43" Then
            lbTel5.Text = "44"
            puz3c.Text = "r"
            fout1.Visible = False
            raad3.Visible = False 'raad weghalen
        ElseIf lbTel5.Text = "48" Then
            lbTel5.Text = "49"
            puz3a.Text = "r"
            fout1.Visible = False
            raad3.Visible = False 'raad weghalen
        ElseIf lbTel5.Text = "52" Then
            lbTel5.Text = "53"
            puz2b.Text = "r"
            fout1.Visible = False
            raad3.Visible = False 'raad weghalen
        ElseIf lbTel5.Text = "59" Then
            lbTel5.Text = "60"
            puz4c.Text = "r"
            fout1.Visible = False
            raad3.Visible = False 'raad weghalen

        ElseIf lbTel5.Text = "77" Then
            lbTel5.Text = "78"
            puz2a.Text = "l"
            fout1.Visible = False
            raad3.Visible = False 'raad weghalen
        ElseIf lbTel5.Text = "82" Then
            lbTel5.Text = "83"
            puz2b.Text = "l"
            fout1.Visible = False
            raad3.Visible = False 'raad weghalen
        ElseIf lbTel5.Text = "86" Then
            lbTel5.Text = "87"
            puz1c.Text = "l"
            fout1.Visible = False
            raad3.Visible = False 'raad weghalen

        ElseIf lbTel5.Text = "92" Then
            lbTel5.Text = "93"
            puz2a.Text = "r"
            fout1.Visible = False
            raad3.Visible = False 'raad weghalen
        ElseIf lbTel5.Text = "98" Then
            lbTel5.Text = "99"
            puz3b.Text = "r"
            fout1.Visible = False
            raad3.Visible = False 'raad weghalen
        ElseIf lbTel5.Text = "103" Then
            lbTel5.Text = "104"
            puz4c.Text = "r"
            fout1.Visible = False
            raad3.Visible = False 'raad weghalen

        ElseIf lbTel5.Text = "123" Then
            lbTel5.Text = "124"
            puz3a.Text = "e"
            fout1.Visible = False
            raad3.Visible = False 'raad weghalen
        ElseIf lbTel5.Text = "128" Then
            lbTel5.Text = "129"
            puz3b.Text = "e"
            fout1.Visible = False
            raad3.Visible = False 'raad weghalen
        ElseIf lbTel5.Text = "134" Then
            lbTel5.Text = "135"
            puz4c.Text = "e"
            fout1.Visible = False
            raad3.Visible = False 'raad weghalen
        Else
            fout1.Visible = True
            foutx.Visible = True
        End If
        ' Runs after every outcome, right or wrong, so the same sound file, at a fixed absolute
        ' path, is assigned to audio1 whenever aan is visible; with aan hidden audio1 is not
        ' touched.
        If aan.Visible = True Then
            audio1.URL = "C:\Cyrono-cd\Geluiden\Media\goed2.wav"
        End If

    End Sub

    ''' <summary>
    ''' Same scheme as puz5 for the puz6 tile, with fewer steps and no closing step; it tests lbTel1
    ''' first and then lbTel2, never lbTel5.
    ''' </summary>
    Private Sub puz6_Click(sender As Object, e As EventArgs) Handles puz6.Click

        If lbTel1.Text = "61" Then
            lbTel1.Text = "62"
            puz1a.Text = "s"
            fout1.Visible = False
            raad3.Visible = False 'raad weghalen

        ElseIf lbTel1.Text = "69" Then
            lbTel1.Text = "70"
            puz5b.Text = "s"
            fout1.Visible = False
            raad3.Visible = False 'raad weghalen

        ElseIf lbTel2.Text = "33" Then
            lbTel2.Text = "34"
            puz3a.Text = "r"
            fout1.Visible = False
            raad3.Visible = False 'raad weghalen
        ElseIf lbTel2.Text = "39" Then
            ' Step 39 moves lbTel2 to "39-" instead of "40", so the following click is tested
            ' against that dash-suffixed text.
            lbTel2.Text = "39-"
            puz4b.Text = "r"
            fout1.Visible = False
            raad3.Visible = False 'raad weghalen
        ElseIf lbTel2.Text = "43" Then
            lbTel2.Text = "44"
            puz3a.Text = "r"
            fout1.Visible = False
            raad3.Visible = False 'raad weghalen
        ElseIf lbTel2.Text = "47" Then
            lbTel2.Text = "48"
            puz2b.Text = "r"
            fout1.Visible = False
            raad3.Visible = False 'raad weghalen
        ElseIf lbTel2.Text = "132" Then
            lbTel2.Text = "133"
            puz2a.Text = "r"
            fout1.Visible = False
            raad3.Visible = False 'raad weghalen
        ElseIf lbTel2.Text = "138" Then
            lbTel2.Text = "139"
            puz3b.Text = "r"
            fout1.Visible = False
            raad3.Visible = False 'raad weghalen
        Else
            fout1.Visible = True
            foutx.Visible = True
        End If
        ' As in puz5, the sound is assigned after both right and wrong clicks.
        If aan.Visible = True Then
            audio1.URL = "C:\Cyrono-cd\Geluiden\Media\goed2.wav"
        End If

    End Sub

    'OEFENING 3, EXTRA STUKJE:
    Private Sub lb1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb1.Click
        ' Handles word tile lb1 in exercise 3. The guard compares lbTel6's text numerically with
        ' 0, so it applies only once lbTel6 holds a nonzero number; with lb1 empty, which every
        ' success branch below causes, it turns a repeat click into a notice in raad3 that
        ' includes the name typed in tbNaam. And evaluates both sides, and nothing else changes on
        ' this path.
        If lbTel6.Text <> 0 And lb1.Text = "" Then
            raad3.Visible = True
            raad3.Text = "Hierop klikte je al, " & tbNaam.Text & "!"
        ElseIf lbTel3.Text = "6" Then
            lbTel3.Text = "7"
            lb6a2.Text = "stang"
            lb1.Text = ""
            ' goed1a and goed2a are toggled so that exactly one of them is visible after a
            ' success; which one depends on the step, not on the previous state.
            goed1a.Visible = False
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "19" Then
            lbTel3.Text = "20"
            lb4a2.Text = "snorkt"
            lb1.Text = ""
            goed2a.Visible = False
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lb4x.Text = "grot" Then
            lb4x1.Text = "trog"
            lb1.Text = ""
            goed2a.Visible = False
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lb3x.Text = "strek" Then
            lb3x1.Text = "sterk"
            lb1.Text = ""
            goed2a.Visible = False
            goed1a.Visible = True
            goedx.Visible = True
        Else
            ' Neither a step nor a word matched; the success branches in these handlers do not
            ' hide fout1a.
            fout1a.Visible = True
            foutx.Visible = True
        End If
    End Sub

    Private Sub lb2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb2.Click
        ' Same repeat-click guard as lb1, applied to tile lb2.
        If lbTel6.Text <> 0 And lb2.Text = "" Then
            raad3.Visible = True
            raad3.Text = "Hierop klikte je al, " & tbNaam.Text & "!"

        ElseIf lbTel3.Text = "10" Then
            lbTel3.Text = "11"
            lb10a2.Text = "sleept"
            lb2.Text = ""
            goed1a.Visible = False
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "24" Then
            lbTel3.Text = "25"
            lb9a2.Text = "glans"
            lb2.Text = ""
            goed1a.Visible = False
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lb7x.Text = "klas" Then
            lb7x2.Text = "laks"
            lb2.Text = ""
            goed1a.Visible = False
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lb6x.Text = "kroost" Then
            lb6x1.Text = "strook"
            lb2.Text = ""
            goed2a.Visible = False
            goed1a.Visible = True
            goedx.Visible = True
        Else
            fout1a.Visible = True
            foutx.Visible = True
        End If
    End Sub

    Private Sub lb3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb3.Click
        If lbTel6.Text <> 0 And lb3.Text = "" Then
            raad3.Visible = True
            raad3.Text = "Hierop klikte je al, " & tbNaam.Text & "!"
        ElseIf lbTel3.Text = "4" Then
            lbTel3.Text = "5"
            lb4a2.Text = "strook"
            lb3.Text = ""
            goed1a.Visible = False
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "26" Then
            lbTel3.Text = "27"
            lb11a2.Text = "sport"
            lb3.Text = ""
            goed1a.Visible = False
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lb5x.Text = "slip" Then
            lb5x1.Text = "spil"
            lb3.Text = ""
            goed2a.Visible = False
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lb7x.Text = "sleet" Then
            lb7x1.Text = "leest"
            lb3.Text = ""
            goed2a.Visible = False
            goed1a.Visible = True
            goedx.Visible = True
        Else
            fout1a.Visible = True
            foutx.Visible = True
        End If
    End Sub

    Private Sub lb4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb4.Click
        If lbTel6.Text <> 0 And lb4.Text = "" Then
            raad3.Visible = True
            raad3.Text = "Hierop klikte je al, " & tbNaam.Text & "!"
        ElseIf lbTel3.Text = "7" Then
            lbTel3.Text = "8"
            lb7a2.Text = "proest"
            lb4.Text = ""
            goed2a.Visible = False
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "21" Then
            lbTel3.Text = "22"
            lb6a2.Text = "staart"
            lb4.Text = ""
            goed2a.Visible = False
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lb6x.Text = "kort" Then
            lb6x1.Text = "trok"
            lb4.Text = ""
            goed2a.Visible = False
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lb2x.Text = "sprot" Then
            lb2x1.Text = "sport"
            lb4.Text = ""
            goed2a.Visible = False
            goed1a.Visible = True
            goedx.Visible = True
        Else
            fout1a.Visible = True
            foutx.Visible = True
        End If
    End Sub

End Class
