' Checks clicks on the tiles lb17 to lb20 against the current step of the exercise. Progress is
' kept as text in the counter labels lbTel1, lbTel2, lbTel4, lbTel5 and lbTel6. Each handler
' compares these counters in a fixed order with the steps at which its tile is the right pick. The
' first match moves that counter on, writes a number, "---" or a comparison mark into one of the
' answer labels lb1a to lb20a, and shows a correct sign. When nothing matches, fout1a and foutx
' are shown and every counter keeps its value. The counters are compared as strings, so a value
' must read exactly as listed, such as "19" and not "019".
Partial Public Class twintigreeks
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handler for tile lb17. Counters are tested in a fixed order: lbTel1, lbTel2, lbTel4, lbTel5,
    ''' lbTel6. Only the first match runs. If two counters ever sit on values both listed here, the
    ''' later counter cannot advance from this tile. Example: with lbTel1 at "19", a click sets
    ''' lbTel1 to "20", shows "19" in lb19a and clears lb17's text.
    ''' </summary>
    Private Sub lb17_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb17.Click
        ' lbTel1 is tested first. While it sits on any value listed below, a click on this tile
        ' can never reach the lbTel2, lbTel4, lbTel5 or lbTel6 branches.
        If lbTel1.Text = "19" Then
            lbTel1.Text = "20"
            lb19a.Text = "19"
            ' Only this step and the lbTel2 "2" step clear lb17's text. Later steps that match on
            ' lb17 leave the tile text unchanged.
            lb17.Text = ""
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "36" Then
            lbTel1.Text = "37"
            lb16a.Text = "16"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "41" Then
            lbTel1.Text = "42"
            lb1a.Text = "---"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "43" Then
            lbTel1.Text = "44"
            lb3a.Text = "---"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "45" Then
            lbTel1.Text = "46"
            lb5a.Text = "---"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "46" Then
            lbTel1.Text = "47"
            lb6a.Text = "---"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "47" Then
            lbTel1.Text = "48"
            lb7a.Text = "---"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "49" Then
            lbTel1.Text = "50"
            lb9a.Text = "---"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "50" Then
            lbTel1.Text = "51"
            lb10a.Text = "---"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "51" Then
            lbTel1.Text = "52"
            lb11a.Text = "---"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "53" Then
            lbTel1.Text = "54"
            lb13a.Text = "---"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "55" Then
            lbTel1.Text = "56"
            lb15a.Text = "---"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "56" Then
            lbTel1.Text = "57"
            lb16a.Text = "---"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "57" Then
            lbTel1.Text = "58"
            lb17a.Text = "---"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "59" Then
            lbTel1.Text = "60"
            lb19a.Text = "---"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "2" Then
            lbTel2.Text = "3"
            lb2a.Text = "19"
            lb17.Text = ""
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "25" Then
            lbTel2.Text = "26"
            lb5a.Text = "16"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "42" Then
            lbTel2.Text = "43"
            lb2a.Text = "---"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "44" Then
            lbTel2.Text = "45"
            lb4a.Text = "---"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "45" Then
            lbTel2.Text = "46"
            lb5a.Text = "---"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "46" Then
            lbTel2.Text = "47"
            lb6a.Text = "---"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "48" Then
            lbTel2.Text = "49"
            lb8a.Text = "---"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "50" Then
            lbTel2.Text = "51"
            lb10a.Text = "---"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "51" Then
            lbTel2.Text = "52"
            lb11a.Text = "---"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "52" Then
            lbTel2.Text = "53"
            lb12a.Text = "---"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "54" Then
            lbTel2.Text = "55"
            lb14a.Text = "---"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "55" Then
            lbTel2.Text = "56"
            lb15a.Text = "---"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "56" Then
            lbTel2.Text = "57"
            lb16a.Text = "---"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "58" Then
            lbTel2.Text = "59"
            lb18a.Text = "---"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "60" Then
            ' After this step lbTel2 holds "61", which no branch in these handlers matches. From
            ' then on the lbTel2 series cannot advance through these tiles.
            lbTel2.Text = "61"
            lb20a.Text = "---"
            goed3a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "7" Then
            lbTel4.Text = "8"
            lb7a.Text = "18"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "19" Then
            ' This step jumps from 19 to 21, skipping 20, and shows goed3a instead of goed1a. The
            ' next pick for this series must match lbTel4 "21", which the lb18 handler checks.
            lbTel4.Text = "21"
            lb9a.Text = "18"
            goed3a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "25" Then
            lbTel4.Text = "26"
            lb5a.Text = "16"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "3" Then
            lbTel5.Text = "4"
            lb3a.Text = "18"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "11" Then
            lbTel5.Text = "12"
            lb1a.Text = "18"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "25" Then
            lbTel5.Text = "26"
            lb5a.Text = "16"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "7" Then
            lbTel6.Text = "8"
            lb7a.Text = "18"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "13" Then
            lbTel6.Text = "14"
            lb3a.Text = "18"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "23" Then
            lbTel6.Text = "24"
            lb3a.Text = "17"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "37" Then
            lbTel6.Text = "38"
            lb7a.Text = "17"
            goed1a.Visible = True
            goedx.Visible = True
        Else
            fout1a.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Handler for tile lb18. For lbTel6 this tile writes "&lt;" at steps 2–8 and 32–38. lb19
    ''' writes "&gt;" at steps 12–18 and 22–28. Both use the same answer boxes lb2a, lb4a, lb6a and
    ''' lb8a, so a later round overwrites the mark from an earlier one.
    ''' </summary>
    Private Sub lb18_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb18.Click
        ' Only the lbTel1 "7" and lbTel2 "14" steps clear lb18's text. The other matches leave the
        ' tile readable for the steps that come later.
        If lbTel1.Text = "7" Then
            lbTel1.Text = "8"
            lb7a.Text = "7"
            lb18.Text = ""
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "40" Then
            ' goed3a is shown here even though the counter moves by one only.
            lbTel1.Text = "41"
            lb20a.Text = "20"
            goed3a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "14" Then
            lbTel2.Text = "15"
            lb14a.Text = "7"
            lb18.Text = ""
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "21" Then
            lbTel2.Text = "22"
            lb1a.Text = "20"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "1" Then
            lbTel4.Text = "2"
            lb1a.Text = "13"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "15" Then
            lbTel4.Text = "16"
            lb5a.Text = "14"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "21" Then
            lbTel4.Text = "22"
            lb1a.Text = "13"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "9" Then
            ' This step jumps from 9 to 11 and shows goed3a. The next lbTel5 step is "11", handled
            ' on lb17.
            lbTel5.Text = "11"
            lb9a.Text = "13"
            goed3a.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "15" Then
            lbTel5.Text = "16"
            lb5a.Text = "14"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "29" Then
            ' This step jumps from 29 to 31 and shows goed3a.
            lbTel5.Text = "31"
            lb9a.Text = "13"
            goed3a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "2" Then
            lbTel6.Text = "3"
            lb2a.Text = "<"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "4" Then
            lbTel6.Text = "5"
            lb4a.Text = "<"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "6" Then
            lbTel6.Text = "7"
            lb6a.Text = "<"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "8" Then
            lbTel6.Text = "9"
            lb8a.Text = "<"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "32" Then
            lbTel6.Text = "33"
            lb2a.Text = "<"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "34" Then
            lbTel6.Text = "35"
            lb4a.Text = "<"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "36" Then
            lbTel6.Text = "37"
            lb6a.Text = "<"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "38" Then
            lbTel6.Text = "39"
            lb8a.Text = "<"
            goed2a.Visible = True
            goedx.Visible = True
        Else
            fout1a.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Handler for tile lb19. It follows the same order and rules as lb17: the first matching
    ''' counter wins and its value moves on by one.
    ''' </summary>
    Private Sub lb19_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb19.Click
        ' lbTel1 "14" writes "14" into lb14a and clears lb19's text. It is the only lbTel1 step on
        ' this tile that puts a number in a label.
        If lbTel1.Text = "14" Then
            lbTel1.Text = "15"
            lb14a.Text = "14"
            lb19.Text = ""
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "22" Then
            lbTel1.Text = "23"
            lb2a.Text = "---"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "24" Then
            lbTel1.Text = "25"
            lb4a.Text = "---"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "26" Then
            lbTel1.Text = "27"
            lb6a.Text = "---"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "28" Then
            lbTel1.Text = "29"
            lb8a.Text = "---"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "32" Then
            lbTel1.Text = "33"
            lb12a.Text = "---"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "34" Then
            lbTel1.Text = "35"
            lb14a.Text = "---"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "38" Then
            lbTel1.Text = "39"
            lb18a.Text = "---"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "7" Then
            lbTel2.Text = "8"
            lb7a.Text = "14"
            lb19.Text = ""
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "23" Then
            lbTel2.Text = "24"
            lb3a.Text = "---"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "27" Then
            lbTel2.Text = "28"
            lb7a.Text = "---"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "29" Then
            lbTel2.Text = "30"
            lb9a.Text = "---"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "33" Then
            lbTel2.Text = "34"
            lb13a.Text = "---"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "35" Then
            lbTel2.Text = "36"
            lb15a.Text = "---"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "37" Then
            lbTel2.Text = "38"
            lb17a.Text = "---"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "39" Then
            lbTel2.Text = "40"
            lb19a.Text = "---"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "12" Then
            lbTel6.Text = "13"
            lb2a.Text = ">"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "14" Then
            lbTel6.Text = "15"
            lb4a.Text = ">"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "16" Then
            lbTel6.Text = "17"
            lb6a.Text = ">"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "18" Then
            lbTel6.Text = "19"
            lb8a.Text = ">"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "22" Then
            lbTel6.Text = "23"
            lb2a.Text = ">"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "24" Then
            lbTel6.Text = "25"
            lb4a.Text = ">"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "26" Then
            lbTel6.Text = "27"
            lb6a.Text = ">"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "28" Then
            lbTel6.Text = "29"
            lb8a.Text = ">"
            goed2a.Visible = True
            goedx.Visible = True
        Else
            fout1a.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Tile lb20 takes part in two steps only, lbTel1 "5" and lbTel2 "16". A click in any other
    ''' state counts as a wrong pick.
    ''' </summary>
    Private Sub lb20_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb20.Click
        ' Both steps clear lb20's text. Any later click still runs this handler and, with no step
        ' left to match, shows the wrong sign.
        If lbTel1.Text = "5" Then
            lbTel1.Text = "6"
            lb5a.Text = "5"
            lb20.Text = ""
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "16" Then
            lbTel2.Text = "17"
            lb16a.Text = "5"
            lb20.Text = ""
            goed2a.Visible = True
            goedx.Visible = True
        Else
            fout1a.Visible = True
            foutx.Visible = True
        End If
    End Sub

End Class
