' Handles clicks on three labels, lb4, lb5 and lb6, by checking the text of six counter labels,
' lbTel1 to lbTel6, against a fixed table of values for each clicked label. On the first counter
' whose text matches, that counter moves to its next value, a letter is written into one of the
' labels b1 to b8, and one goed marker plus goedx are shown. When no counter matches, fout1 and
' foutx are shown, the clicked label turns light sky blue, and no counter changes. The counters
' are the only shared state, so the order of clicks across the handlers decides which branch
' matches next.
Partial Public Class structuurreeksen_kaas
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each test compares a Text property as a string, so a counter matches only when its text is
    ''' exactly the listed digits; a value such as "01" or " 1" falls through to the error branch.
    ''' Branches are tested top to bottom and only the first match runs, so when two counters could
    ''' both match, only the earlier one in the chain (lbTel1 before lbTel2, and so on) advances.
    ''' </summary>
    Private Sub lb4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb4.Click
        ' Example: with lbTel1 at "1", a click on lb4 sets it to "2", puts "h" in b1 and shows
        ' goed1 and goedx. A second click on lb4 then finds "2", which no branch here lists, so it
        ' lands in the error branch unless another counter matches.
        If lbTel1.Text = "1" Then
            lbTel1.Text = "2"
            b1.Text = "h"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "11" Then
            lbTel1.Text = "12"
            b1.Text = "h"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "22" Then
            lbTel1.Text = "23"
            b2.Text = "k"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "32" Then
            lbTel1.Text = "33"
            b2.Text = "k"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "44" Then
            lbTel1.Text = "45"
            b4.Text = "h"
            goed2.Visible = True
            goedx.Visible = True

       'zijde 2
        ElseIf lbTel2.Text = "4" Then
            lbTel2.Text = "5"
            b4.Text = "h"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "15" Then
            lbTel2.Text = "16"
            b5.Text = "h"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "22" Then
            ' lbTel2 at "22" writes "h" into b2, while lbTel1 at "22" writes "k"; because lbTel1
            ' is checked first, this branch runs only when lbTel1 is not at "22".
            lbTel2.Text = "23"
            b2.Text = "h"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "36" Then
            lbTel2.Text = "37"
            b6.Text = "p"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "42" Then
            lbTel2.Text = "43"
            b2.Text = "h"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "51" Then
            lbTel2.Text = "52"
            b1.Text = "h"
            goed1.Visible = True
            goedx.Visible = True


         'zijde 3
        ElseIf lbTel3.Text = "6" Then
            lbTel3.Text = "7"
            b6.Text = "l"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "12" Then
            lbTel3.Text = "13"
            b2.Text = "l"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "28" Then
            ' The counter jumps from "28" to "31" instead of by one, so this branch never produces
            ' "29" or "30"; goed3 is shown here instead of goed1 or goed2.
            lbTel3.Text = "31"
            b8.Text = "l"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "36" Then
            lbTel3.Text = "37"
            b6.Text = "l"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "47" Then
            lbTel3.Text = "48"
            b7.Text = "l"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "58" Then
            ' "101" is larger than any value tested in these three handlers, where the highest is
            ' "58", so after this step lbTel3 matches no branch here again.
            lbTel3.Text = "101"
            b8.Text = "p"
            goed3.Visible = True
            goedx.Visible = True


           'zijde 4
        ElseIf lbTel4.Text = "1" Then
            lbTel4.Text = "2"
            b1.Text = "h"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "11" Then
            lbTel4.Text = "12"
            b1.Text = "h"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "22" Then
            lbTel4.Text = "23"
            b2.Text = "k"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "32" Then
            lbTel4.Text = "33"
            b2.Text = "k"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "44" Then
            lbTel4.Text = "45"
            b4.Text = "h"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "4" Then
            lbTel5.Text = "5"
            b4.Text = "h"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "15" Then
            lbTel5.Text = "16"
            b5.Text = "h"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "22" Then
            lbTel5.Text = "23"
            b2.Text = "h"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "36" Then
            lbTel5.Text = "37"
            b6.Text = "p"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "42" Then
            lbTel5.Text = "43"
            b2.Text = "h"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "51" Then
            lbTel5.Text = "52"
            b1.Text = "h"
            goed1.Visible = True
            goedx.Visible = True

             'zijde 6
        ElseIf lbTel6.Text = "6" Then
            lbTel6.Text = "7"
            b6.Text = "l"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "12" Then
            lbTel6.Text = "13"
            b2.Text = "l"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "28" Then
            ' lbTel6 mirrors the lbTel3 table, but its skipping steps show goed4 where lbTel3
            ' shows goed3; that marker is the only difference between the two tables.
            lbTel6.Text = "31"
            b8.Text = "l"
            goed4.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "36" Then
            lbTel6.Text = "37"
            b6.Text = "l"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "47" Then
            lbTel6.Text = "48"
            b7.Text = "l"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "58" Then
            lbTel6.Text = "101"
            b8.Text = "p"
            goed4.Visible = True
            goedx.Visible = True
        Else
            ' Reached only when no counter held any of the values above. No counter or b label is
            ' changed, so the user can click again. The light sky blue colour stays on lb4 because
            ' nothing in these handlers resets it.
            fout1.Visible = True
            foutx.Visible = True
            lb4.BackColor = Color.LightSkyBlue
        End If
    End Sub
    ''' <summary>
    ''' Works like the lb4 handler with its own value table: the same six counters are tested in the
    ''' same order. The values accepted here for lbTel1 ("3", "13", "23", "33", "43") lie between
    ''' those lb4 accepts, so clicks on lb4 and lb5 can alternate on one counter. Example: lbTel1 at
    ''' "22" is taken by lb4 to "23", which lb5 then takes to "24", writing "v" into b3.
    ''' </summary>
    Private Sub lb5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb5.Click
        If lbTel1.Text = "3" Then
            lbTel1.Text = "4"
            b3.Text = "k"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "13" Then
            lbTel1.Text = "14"
            b3.Text = "k"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "23" Then
            lbTel1.Text = "24"
            b3.Text = "v"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "33" Then
            lbTel1.Text = "34"
            b3.Text = "v"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "43" Then
            lbTel1.Text = "44"
            b3.Text = "f"
            goed1.Visible = True
            goedx.Visible = True

            'zijde 2
        ElseIf lbTel2.Text = "3" Then
            lbTel2.Text = "4"
            b3.Text = "g"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "17" Then
            lbTel2.Text = "18"
            b7.Text = "l"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "21" Then
            lbTel2.Text = "22"
            b1.Text = "j"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "33" Then
            lbTel2.Text = "34"
            b3.Text = "l"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "45" Then
            lbTel2.Text = "46"
            b5.Text = "p"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "52" Then
            lbTel2.Text = "53"
            b2.Text = "j"
            goed2.Visible = True
            goedx.Visible = True

            'zijde 3
        ElseIf lbTel3.Text = "5" Then
            lbTel3.Text = "6"
            b5.Text = "d"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "18" Then
            ' Like the "28" step in the lb4 handler, this skips from "18" to "21" and shows goed3,
            ' so "19" and "20" are not produced here.
            lbTel3.Text = "21"
            b8.Text = "d"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "22" Then
            lbTel3.Text = "23"
            b2.Text = "h"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "31" Then
            lbTel3.Text = "32"
            b1.Text = "d"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "42" Then
            lbTel3.Text = "43"
            b2.Text = "t"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "56" Then
            lbTel3.Text = "57"
            b6.Text = "g"
            goed2.Visible = True
            goedx.Visible = True

            'zijde 4
        ElseIf lbTel4.Text = "3" Then
            lbTel4.Text = "4"
            b3.Text = "k"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "13" Then
            lbTel4.Text = "14"
            b3.Text = "k"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "23" Then
            lbTel4.Text = "24"
            b3.Text = "v"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "33" Then
            lbTel4.Text = "34"
            b3.Text = "v"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "43" Then
            lbTel4.Text = "44"
            b3.Text = "f"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "3" Then
            lbTel5.Text = "4"
            b3.Text = "g"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "17" Then
            lbTel5.Text = "18"
            b7.Text = "l"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "21" Then
            lbTel5.Text = "22"
            b1.Text = "j"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "33" Then
            lbTel5.Text = "34"
            b3.Text = "l"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "45" Then
            lbTel5.Text = "46"
            b5.Text = "p"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "52" Then
            lbTel5.Text = "53"
            b2.Text = "j"
            goed2.Visible = True
            goedx.Visible = True

            'zijde 6
        ElseIf lbTel6.Text = "5" Then
            lbTel6.Text = "6"
            b5.Text = "d"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "18" Then
            ' Same skip as the lbTel3 "18" branch above, but showing goed4, following the
            ' goed3/goed4 split between lbTel3 and lbTel6.
            lbTel6.Text = "21"
            b8.Text = "d"
            goed4.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "22" Then
            lbTel6.Text = "23"
            b2.Text = "h"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "31" Then
            lbTel6.Text = "32"
            b1.Text = "d"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "42" Then
            lbTel6.Text = "43"
            b2.Text = "t"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "56" Then
            lbTel6.Text = "57"
            b6.Text = "g"
            goed2.Visible = True
            goedx.Visible = True
        Else
            ' A failed click leaves all counters unchanged and colours lb5 instead of lb4, so the
            ' colour shows which label was clicked wrongly.
            fout1.Visible = True
            foutx.Visible = True
            lb5.BackColor = Color.LightSkyBlue
        End If
    End Sub
    ''' <summary>
    ''' Third handler in the same pattern. For lbTel1 it accepts "5", "15", "25", "35" and "41",
    ''' each moving the counter one step on. Together with lb5, a run such as lbTel1 "3" to "4"
    ''' (lb5), then "5" to "6" (lb6) shows a counter advancing across different labels. None of the
    ''' three handlers accepts "4" for lbTel1, so that value moves on only through some other path.
    ''' </summary>
    Private Sub lb6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb6.Click
        If lbTel1.Text = "5" Then
            lbTel1.Text = "6"
            b5.Text = "r"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "15" Then
            lbTel1.Text = "16"
            b5.Text = "r"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "25" Then
            lbTel1.Text = "26"
            b5.Text = "l"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "35" Then
            lbTel1.Text = "36"
            b5.Text = "g"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "41" Then
            ' At "41" the letter is written into b1 rather than b5, which the other lbTel1
            ' branches of this handler fill.
            lbTel1.Text = "42"
            b1.Text = "b"
            goed1.Visible = True
            goedx.Visible = True

            'zijde 2
        ElseIf lbTel2.Text = "1" Then
            lbTel2.Text = "2"
            b1.Text = "b"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "13" Then
            lbTel2.Text = "14"
            b3.Text = "f"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "26" Then
            lbTel2.Text = "27"
            b6.Text = "z"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "37" Then
            lbTel2.Text = "38"
            b7.Text = "r"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "46" Then
            lbTel2.Text = "47"
            b6.Text = "z"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "55" Then
            lbTel2.Text = "56"
            b5.Text = "r"
            goed1.Visible = True
            goedx.Visible = True

            'zijde 3
        ElseIf lbTel3.Text = "1" Then
            lbTel3.Text = "2"
            b1.Text = "h"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "16" Then
            lbTel3.Text = "17"
            b6.Text = "j"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "26" Then
            lbTel3.Text = "27"
            b6.Text = "p"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "37" Then
            lbTel3.Text = "38"
            b7.Text = "n"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "43" Then
            lbTel3.Text = "44"
            b3.Text = "w"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "57" Then
            lbTel3.Text = "58"
            b7.Text = "n"
            goed1.Visible = True
            goedx.Visible = True

             'zijde 4
        ElseIf lbTel4.Text = "5" Then
            lbTel4.Text = "6"
            b5.Text = "r"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "15" Then
            lbTel4.Text = "16"
            b5.Text = "r"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "25" Then
            lbTel4.Text = "26"
            b5.Text = "l"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "35" Then
            lbTel4.Text = "36"
            b5.Text = "g"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "41" Then
            lbTel4.Text = "42"
            b1.Text = "b"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "1" Then
            lbTel5.Text = "2"
            b1.Text = "b"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "13" Then
            lbTel5.Text = "14"
            b3.Text = "f"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "26" Then
            lbTel5.Text = "27"
            b6.Text = "z"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "37" Then
            lbTel5.Text = "38"
            b7.Text = "r"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "46" Then
            lbTel5.Text = "47"
            b6.Text = "z"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "55" Then
            lbTel5.Text = "56"
            b5.Text = "r"
            goed1.Visible = True
            goedx.Visible = True

            'zijde 6
        ElseIf lbTel6.Text = "1" Then
            lbTel6.Text = "2"
            b1.Text = "h"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "16" Then
            lbTel6.Text = "17"
            b6.Text = "j"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "26" Then
            lbTel6.Text = "27"
            b6.Text = "p"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "37" Then
            lbTel6.Text = "38"
            b7.Text = "n"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "43" Then
            lbTel6.Text = "44"
            b3.Text = "w"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "57" Then
            lbTel6.Text = "58"
            b7.Text = "n"
            goed1.Visible = True
            goedx.Visible = True
        Else
            ' As in the other two handlers, an unmatched click changes no counter and colours only
            ' the clicked label, here lb6.
            fout1.Visible = True
            foutx.Visible = True
            lb6.BackColor = Color.LightSkyBlue
        End If
    End Sub
End Class
