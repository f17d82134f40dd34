' Checks clicks on numbered tile labels against fixed answer sequences whose progress is kept as
' digit text in the counter labels lbTel1, lbTel2, lbTel4, lbTel5 and lbTel6. Each handler
' compares those counters, as exact strings and in a fixed order, with the steps at which its tile
' is the expected answer. On the first match it writes a later step number (usually one higher)
' into that counter, puts a value into one of the slot labels whose names end in "a", and shows
' goedx with one of goed1a, goed2a or goed3a. With no match it shows fout1a and foutx. The
' counters are shared by every handler, so what a click does depends on all earlier right answers,
' and a counter holding a value no branch tests turns every tile click into a wrong answer.
Partial Public Class twintigreeks
    Inherits System.Windows.Forms.Form

#Region "1 - 10"

    ''' <summary>
    ''' Answers lbTel1 at steps 2, 27, 63 and 71 and lbTel2 at 19, 34, 68 and 80. In the opening
    ''' twenty steps the two counters mirror each other: lbTel1 step n writes n into lb{n}a, and
    ''' lbTel2 step 21 − n is answered by the same tile and writes the same n into lb{21 − n}a. For
    ''' lb1, n = 2: lbTel1 "2" puts "2" in lb2a, and lbTel2 "19" (21 − 2) puts "2" in lb19a. For
    ''' each tile in this class, these two opening branches are the only ones that blank it.
    ''' </summary>
    Private Sub lb1_Click(sender As Object, e As EventArgs) Handles lb1.Click
        Timer80.Enabled = True
        ' Each test is an exact string comparison against one literal. A counter holding the same
        ' number with padding or a leading zero matches no branch here and falls through to the
        ' Else part.
        If lbTel1.Text = "2" Then
            lbTel1.Text = "3"
            lb2a.Text = "2"
            lb1.Text = ""
            ' In the opening steps of both counters the picture follows the step: odd steps show
            ' goed1a, even steps show goed2a, and step 20 shows goed3a. Step 2 is even, hence
            ' goed2a. Steps above 20 are not bound to this; lbTel2 step 80 below shows goed3a.
            goed2a.Visible = True
            ' goedx appears on every right answer next to the step's own picture, and nothing in
            ' this class sets any of these pictures back to hidden.
            goedx.Visible = True
        ElseIf lbTel1.Text = "27" Then
            lbTel1.Text = "28"
            lb7a.Text = "7"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "63" Then
            lbTel1.Text = "64"
            lb3a.Text = "6"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "71" Then
            lbTel1.Text = "72"
            lb1a.Text = "1"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "19" Then
            lbTel2.Text = "20"
            lb19a.Text = "2"
            lb1.Text = ""
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "34" Then
            lbTel2.Text = "35"
            lb14a.Text = "7"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "68" Then
            lbTel2.Text = "69"
            lb8a.Text = "6"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "80" Then
            lbTel2.Text = "81"
            lb10a.Text = "1"
            goed3a.Visible = True
            goedx.Visible = True
        Else
            ' This is also the path once lbTel1 has moved beyond 71 and lbTel2 beyond 80, the last
            ' steps lb1 answers for each counter.
            fout1a.Visible = True
            foutx.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' lb2's opening pair is lbTel1 step 16 and lbTel2 step 5 (21 − 16). Both blank the tile and
    ''' both write "16", into lb16a and lb5a respectively.
    ''' </summary>
    Private Sub lb2_Click(sender As Object, e As EventArgs) Handles lb2.Click
        Timer80.Enabled = True
        If lbTel1.Text = "16" Then
            lbTel1.Text = "17"
            lb16a.Text = "16"
            lb2.Text = ""
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "33" Then
            lbTel1.Text = "34"
            lb13a.Text = "13"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "67" Then
            ' lbTel1 67 here and lbTel1 77 in lb3 both write "14" into lb7a. lbTel2 64 here and 74
            ' in lb3 both write "14" into lb4a. A slot's final text alone therefore does not show
            ' which of those steps set it.
            lbTel1.Text = "68"
            lb7a.Text = "14"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "74" Then
            lbTel1.Text = "75"
            lb4a.Text = "8"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "5" Then
            lbTel2.Text = "6"
            lb5a.Text = "16"
            lb2.Text = ""
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "28" Then
            lbTel2.Text = "29"
            lb8a.Text = "13"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "64" Then
            lbTel2.Text = "65"
            lb4a.Text = "14"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "77" Then
            lbTel2.Text = "78"
            lb7a.Text = "8"
            goed1a.Visible = True
            goedx.Visible = True
        Else
            fout1a.Visible = True
            foutx.Visible = True
        End If

    End Sub

    Private Sub lb3_Click(sender As Object, e As EventArgs) Handles lb3.Click
        Timer80.Enabled = True
        If lbTel1.Text = "4" Then
            lbTel1.Text = "5"
            lb4a.Text = "4"
            lb3.Text = ""
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "44" Then
            lbTel1.Text = "45"
            lb4a.Text = "4"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "68" Then
            lbTel1.Text = "69"
            lb8a.Text = "16"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "77" Then
            lbTel1.Text = "78"
            lb7a.Text = "14"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "17" Then
            lbTel2.Text = "18"
            lb17a.Text = "4"
            lb3.Text = ""
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "57" Then
            lbTel2.Text = "58"
            lb17a.Text = "4"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "63" Then
            lbTel2.Text = "64"
            lb3a.Text = "16"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "74" Then
            lbTel2.Text = "75"
            lb4a.Text = "14"
            goed2a.Visible = True
            goedx.Visible = True
        Else
            fout1a.Visible = True
            foutx.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' lb4 answers six steps, three per counter: the opening pair lbTel1 9 and lbTel2 12 (21 − 9),
    ''' both writing "9", then two later steps for each counter.
    ''' </summary>
    Private Sub lb4_Click(sender As Object, e As EventArgs) Handles lb4.Click
        Timer80.Enabled = True
        If lbTel1.Text = "9" Then
            lbTel1.Text = "10"
            lb9a.Text = "9"
            lb4.Text = ""
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "70" Then
            lbTel1.Text = "71"
            lb10a.Text = "20"
            goed3a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "80" Then
            lbTel1.Text = "81"
            lb10a.Text = "19"
            goed3a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "12" Then
            lbTel2.Text = "13"
            lb12a.Text = "9"
            lb4.Text = ""
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "61" Then
            lbTel2.Text = "62"
            lb1a.Text = "20"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "71" Then
            lbTel2.Text = "72"
            lb1a.Text = "19"
            goed1a.Visible = True
            goedx.Visible = True
        Else
            fout1a.Visible = True
            foutx.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' A tile can be the right answer at several steps in several sequences. The first matching
    ''' branch wins, so the order of the ElseIf tests decides which counter advances when more than
    ''' one matches.
    ''' </summary>
    Private Sub lb5_Click_1(sender As Object, e As EventArgs) Handles lb5.Click
        ' Timer80 is enabled before the check, so it starts on wrong clicks as well as right ones.
        Timer80.Enabled = True
        If lbTel1.Text = "17" Then
            lbTel1.Text = "18"
            ' The value written comes from the step, not from the tile. This tile writes 17, 1,
            ' 18, 2 or 12 into different slots depending on the counter. For example, at lbTel1 =
            ' "17" it sets lbTel1 to "18", puts "17" in lb17a and blanks the tile.
            lb17a.Text = "17"
            ' The tile is blanked only in the first branch of each counter here. Later branches
            ' leave its text, and matching never reads the tile's own text, so a blanked tile
            ' still answers later steps.
            lb5.Text = ""
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "21" Then
            lbTel1.Text = "22"
            lb1a.Text = "1"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "58" Then
            lbTel1.Text = "59"
            lb18a.Text = "18"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "61" Then
            lbTel1.Text = "62"
            lb1a.Text = "2"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "76" Then
            lbTel1.Text = "77"
            lb6a.Text = "12"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "4" Then
            lbTel2.Text = "5"
            lb4a.Text = "17"
            lb5.Text = ""
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "40" Then
            lbTel2.Text = "41"
            lb20a.Text = "1"
            goed3a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "43" Then
            lbTel2.Text = "44"
            lb3a.Text = "18"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "70" Then
            lbTel2.Text = "71"
            lb10a.Text = "2"
            goed3a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "75" Then
            lbTel2.Text = "76"
            lb5a.Text = "12"
            goed1a.Visible = True
            goedx.Visible = True
        Else
            ' A wrong click changes no counter and no slot, so the pupil can click again at the
            ' same step.
            fout1a.Visible = True
            foutx.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' lb6's opening pair is lbTel1 13 and lbTel2 8 (21 − 13), both writing "13". Its remaining
    ''' eight branches leave the tile's text alone.
    ''' </summary>
    Private Sub lb6_Click_1(sender As Object, e As EventArgs) Handles lb6.Click
        Timer80.Enabled = True
        If lbTel1.Text = "13" Then
            lbTel1.Text = "14"
            lb13a.Text = "13"
            lb6.Text = ""
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "30" Then
            lbTel1.Text = "31"
            lb10a.Text = "10"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "52" Then
            lbTel1.Text = "53"
            lb12a.Text = "12"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "65" Then
            lbTel1.Text = "66"
            lb5a.Text = "10"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "79" Then
            lbTel1.Text = "80"
            lb9a.Text = "17"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "8" Then
            lbTel2.Text = "9"
            lb8a.Text = "13"
            lb6.Text = ""
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "31" Then
            lbTel2.Text = "32"
            lb11a.Text = "10"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "49" Then
            lbTel2.Text = "50"
            lb9a.Text = "12"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "66" Then
            lbTel2.Text = "67"
            lb6a.Text = "10"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "72" Then
            lbTel2.Text = "73"
            lb2a.Text = "17"
            goed2a.Visible = True
            goedx.Visible = True
        Else
            fout1a.Visible = True
            foutx.Visible = True
        End If

    End Sub

    Private Sub lb7_Click_1(sender As Object, e As EventArgs) Handles lb7.Click
        Timer80.Enabled = True
        ' "1" is the lowest lbTel1 step tested in this class, so when lbTel1 holds "1", lb7 is the
        ' only tile that advances it; the click writes "1" into lb1a.
        If lbTel1.Text = "1" Then
            lbTel1.Text = "2"
            lb1a.Text = "1"
            lb7.Text = ""
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "39" Then
            lbTel1.Text = "40"
            lb19a.Text = "19"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "48" Then
            lbTel1.Text = "49"
            lb8a.Text = "8"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "62" Then
            lbTel1.Text = "63"
            lb2a.Text = "4"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "73" Then
            lbTel1.Text = "74"
            lb3a.Text = "6"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "20" Then
            lbTel2.Text = "21"
            lb20a.Text = "1"
            lb7.Text = ""
            goed3a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "22" Then
            lbTel2.Text = "23"
            lb2a.Text = "19"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "53" Then
            lbTel2.Text = "54"
            lb13a.Text = "8"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "69" Then
            lbTel2.Text = "70"
            lb9a.Text = "4"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "78" Then
            lbTel2.Text = "79"
            lb8a.Text = "6"
            goed2a.Visible = True
            goedx.Visible = True
        Else
            fout1a.Visible = True
            foutx.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' Opening pair: lbTel1 10 writes "10" into lb10a, and lbTel2 11 (21 − 10) writes "10" into
    ''' lb11a. Both blank lb8.
    ''' </summary>
    Private Sub lb8_Click_1(sender As Object, e As EventArgs) Handles lb8.Click
        Timer80.Enabled = True
        If lbTel1.Text = "10" Then
            lbTel1.Text = "11"
            lb10a.Text = "10"
            lb8.Text = ""
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "25" Then
            lbTel1.Text = "26"
            lb5a.Text = "5"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "69" Then
            lbTel1.Text = "70"
            lb9a.Text = "18"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "72" Then
            lbTel1.Text = "73"
            lb2a.Text = "3"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "11" Then
            lbTel2.Text = "12"
            lb11a.Text = "10"
            lb8.Text = ""
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "36" Then
            lbTel2.Text = "37"
            lb16a.Text = "5"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "62" Then
            lbTel2.Text = "63"
            lb2a.Text = "18"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "79" Then
            lbTel2.Text = "80"
            lb9a.Text = "3"
            goed1a.Visible = True
            goedx.Visible = True
        Else
            fout1a.Visible = True
            foutx.Visible = True
        End If

    End Sub

    Private Sub lb9_Click_1(sender As Object, e As EventArgs) Handles lb9.Click
        Timer80.Enabled = True
        If lbTel1.Text = "18" Then
            lbTel1.Text = "19"
            lb18a.Text = "18"
            lb9.Text = ""
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "31" Then
            lbTel1.Text = "32"
            lb11a.Text = "11"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "64" Then
            ' lbTel1 64 writes "8" into lb4a, as lbTel1 74 does in lb2. lbTel2 67 writes "8" into
            ' lb7a, as lbTel2 77 does in lb2.
            lbTel1.Text = "65"
            lb4a.Text = "8"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "75" Then
            lbTel1.Text = "76"
            lb5a.Text = "10"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "3" Then
            lbTel2.Text = "4"
            lb3a.Text = "18"
            lb9.Text = ""
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "30" Then
            lbTel2.Text = "31"
            lb10a.Text = "11"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "67" Then
            lbTel2.Text = "68"
            lb7a.Text = "8"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "76" Then
            lbTel2.Text = "77"
            lb6a.Text = "10"
            goed2a.Visible = True
            goedx.Visible = True
        Else
            fout1a.Visible = True
            foutx.Visible = True
        End If

    End Sub

    Private Sub lb10_Click_1(sender As Object, e As EventArgs) Handles lb10.Click
        Timer80.Enabled = True
        If lbTel1.Text = "11" Then
            lbTel1.Text = "12"
            lb11a.Text = "11"
            lb10.Text = ""
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "66" Then
            lbTel1.Text = "67"
            lb6a.Text = "12"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "78" Then
            ' lbTel1 78 writes "16" into lb8a, matching lbTel1 68 in lb3. lbTel2 73 below writes
            ' "16" into lb3a, matching lbTel2 63 in lb3.
            lbTel1.Text = "79"
            lb8a.Text = "16"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "10" Then
            lbTel2.Text = "11"
            lb10a.Text = "11"
            lb10.Text = ""
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "65" Then
            lbTel2.Text = "66"
            lb5a.Text = "12"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "73" Then
            lbTel2.Text = "74"
            lb3a.Text = "16"
            goed1a.Visible = True
            goedx.Visible = True
        Else
            fout1a.Visible = True
            foutx.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' This tile answers only two steps, and both branches blank it.
    ''' </summary>
    Private Sub lb011_Click(sender As Object, e As EventArgs) Handles lb011.Click
        Timer80.Enabled = True
        If lbTel1.Text = "15" Then
            lbTel1.Text = "16"
            lb15a.Text = "15"
            lb011.Text = ""
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "6" Then
            lbTel2.Text = "7"
            lb6a.Text = "15"
            lb011.Text = ""
            goed2a.Visible = True
            goedx.Visible = True
        Else
            fout1a.Visible = True
            foutx.Visible = True
        End If

    End Sub

#End Region

#Region "11 -20"
    ''' <summary>
    ''' Unlike the "1 - 10" handlers, this one starts no timer. A click only changes the counter, a
    ''' slot, the tile and picture visibility.
    ''' </summary>
    Private Sub lb12_Click_1(sender As Object, e As EventArgs) Handles lb12.Click
        ' If lbTel1 holds "8" and lbTel2 holds "13", only lbTel1 advances; lbTel2 needs a second
        ' click.
        If lbTel1.Text = "8" Then
            lbTel1.Text = "9"
            lb8a.Text = "8"
            lb12.Text = ""
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "13" Then
            lbTel2.Text = "14"
            lb13a.Text = "8"
            lb12.Text = ""
            goed1a.Visible = True
            goedx.Visible = True
        Else
            fout1a.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Its opening branches, lbTel1 20 and lbTel2 1 (21 − 20), write "20" into lb20a and lb1a.
    ''' Since "1" is the lowest lbTel2 step tested in this class, lb13 is the tile that moves lbTel2
    ''' off "1".
    ''' </summary>
    Private Sub lb13_Click_1(sender As Object, e As EventArgs) Handles lb13.Click
        ' This handler tests five counters in a fixed order: lbTel1, lbTel2, lbTel4, lbTel5, then
        ' lbTel6. A later counter is reached only when all earlier ones fail to match.
        If lbTel1.Text = "20" Then
            lbTel1.Text = "21"
            lb20a.Text = "20"
            lb13.Text = ""
            goed3a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "35" Then
            lbTel1.Text = "36"
            lb15a.Text = "15"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "1" Then
            lbTel2.Text = "2"
            lb1a.Text = "20"
            lb13.Text = ""
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "26" Then
            lbTel2.Text = "27"
            lb6a.Text = "15"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "5" Then
            lbTel4.Text = "6"
            lb5a.Text = "16"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "13" Then
            lbTel4.Text = "14"
            lb3a.Text = "13"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "23" Then
            lbTel4.Text = "24"
            lb3a.Text = "15"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "5" Then
            lbTel5.Text = "6"
            lb5a.Text = "16"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "17" Then
            lbTel5.Text = "18"
            lb7a.Text = "13"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "27" Then
            lbTel5.Text = "28"
            lb7a.Text = "15"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "3" Then
            lbTel6.Text = "4"
            lb3a.Text = "15"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "17" Then
            lbTel6.Text = "18"
            lb7a.Text = "15"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "21" Then
            lbTel6.Text = "22"
            lb1a.Text = "18"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "39" Then
            ' This step moves lbTel6 from 39 straight to 41, so lbTel6 never holds 40. It shows
            ' goed3a, while the steps around it show goed1a.
            lbTel6.Text = "41"
            lb9a.Text = "18"
            goed3a.Visible = True
            goedx.Visible = True
        Else
            fout1a.Visible = True
            foutx.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' The test order here matches lb13: lbTel1, lbTel2, lbTel4, lbTel5, lbTel6. Several steps
    ''' write "20" into lb1a, so that slot can be written more than once across sequences.
    ''' </summary>
    Private Sub lb14_Click_1(sender As Object, e As EventArgs) Handles lb14.Click
        ' Opening pair: lbTel1 12 and lbTel2 9 (21 − 12), both writing "12", into lb12a and lb9a.
        ' None of the lbTel4, lbTel5 or lbTel6 branches blanks lb14.
        If lbTel1.Text = "12" Then
            lbTel1.Text = "13"
            lb12a.Text = "12"
            lb14.Text = ""
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "29" Then
            lbTel1.Text = "30"
            lb9a.Text = "9"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "60" Then
            lbTel1.Text = "61"
            lb20a.Text = "20"
            goed3a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "9" Then
            lbTel2.Text = "10"
            lb9a.Text = "12"
            lb14.Text = ""
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "32" Then
            lbTel2.Text = "33"
            lb12a.Text = "9"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "41" Then
            lbTel2.Text = "42"
            lb1a.Text = "20"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "9" Then
            ' lbTel4 advances by two here (9 to 11) and again at 29 to 31. No handler in this
            ' class tests lbTel4 for "11" or "31".
            lbTel4.Text = "11"
            lb9a.Text = "20"
            goed3a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "17" Then
            ' lbTel4 17 writes "16" into lb7a, while lbTel5 17 in lb13 writes "13" there. The same
            ' number on a different counter gives a different answer.
            lbTel4.Text = "18"
            lb7a.Text = "16"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "29" Then
            lbTel4.Text = "31"
            lb9a.Text = "20"
            goed3a.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "1" Then
            lbTel5.Text = "2"
            lb1a.Text = "20"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "13" Then
            ' lbTel5 13 writes "16" into lb3a, whereas lbTel4 13 in lb13 writes "13" into that
            ' slot.
            lbTel5.Text = "14"
            lb3a.Text = "16"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "21" Then
            lbTel5.Text = "22"
            lb1a.Text = "20"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "9" Then
            ' lbTel6 goes from 9 to 11, skipping 10. If no earlier counter matches, the next lb14
            ' click hits the "11" branch below and moves it to 12. So lb14 is the right answer
            ' twice in a row.
            lbTel6.Text = "11"
            lb9a.Text = "20"
            goed3a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "11" Then
            ' This branch is reached straight after the "9" branch above, because that branch
            ' writes "11" into lbTel6.
            lbTel6.Text = "12"
            lb1a.Text = "20"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "25" Then
            ' The "25" and "35" steps both write "15" into lb5a. Only the counter value tells them
            ' apart.
            lbTel6.Text = "26"
            lb5a.Text = "15"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "35" Then
            lbTel6.Text = "36"
            lb5a.Text = "15"
            goed1a.Visible = True
            goedx.Visible = True
        Else
            ' The click counts as wrong only when none of lbTel1, lbTel2, lbTel4, lbTel5 or lbTel6
            ' sits at a step this tile answers.
            fout1a.Visible = True
            foutx.Visible = True
        End If
    End Sub


#End Region

End Class
