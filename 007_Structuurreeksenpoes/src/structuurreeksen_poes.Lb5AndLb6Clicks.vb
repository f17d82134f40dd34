' Runs a click-to-answer exercise: a click on label lb5 or lb6 is checked against the current
' step, which is held as text in one of six counter labels, lbTel1 to lbTel6. Each handler walks
' an If/ElseIf chain from lbTel1 to lbTel6 and acts only on the first counter whose text matches a
' value it accepts. On a match it moves that counter to the next step, writes a letter into one of
' the labels b2 to b8, and makes goedx visible together with one of goed1 to goed4. Both handlers
' read and write the same counters, so the value one handler leaves is often a value the other
' accepts next, and that sets the order in which lb5 and lb6 must be clicked. When nothing
' matches, no counter changes, fout1 and foutx are shown and the clicked label turns LightSkyBlue.
Partial Public Class structuurreeksen_poes
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Because the tests form one ElseIf chain, at most one counter advances per click, and lbTel1
    ''' is tested first. If two counters both hold an accepted value, the lower-numbered one wins.
    ''' Comparisons are exact string matches, so a counter text such as "05" or " 5" falls through
    ''' to the Else branch.
    ''' </summary>
    Private Sub lb5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb5.Click


        ' At lbTel1 "5" this lb5 click sets the counter to "6". lb6_Click accepts "6" next, so for
        ' this counter the expected order is lb5 then lb6.
        If lbTel1.Text = "5" Then
            lbTel1.Text = "6"
            b5.Text = "p"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "15" Then
            lbTel1.Text = "16"
            b5.Text = "p"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "23" Then
            ' This is reached after lb6_Click moves lbTel1 from "22" to "23". Here the letter goes
            ' into b3 rather than b5, so which b label gets filled depends on the step, not on the
            ' clicked label.
            lbTel1.Text = "24"
            b3.Text = "f"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "33" Then
            lbTel1.Text = "34"
            b3.Text = "v"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "45" Then
            lbTel1.Text = "46"
            b5.Text = "p"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "56" Then
            ' Which goed label appears is fixed per step: this step shows goed2 where the earlier
            ' lbTel1 steps showed goed1. goedx is shown on every accepted click.
            lbTel1.Text = "57"
            b6.Text = "t"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "64" Then
            lbTel1.Text = "65"
            b4.Text = "t"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "7" Then
            ' The lbTel2 tests are reached only when lbTel1 holds none of the seven values tested
            ' above, whatever lbTel1 holds at that moment.
            lbTel2.Text = "8"
            b7.Text = "s"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "15" Then
            lbTel2.Text = "16"
            b5.Text = "p"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "28" Then
            ' Most steps add one, but this one jumps the counter from "28" to "31", so "29" and
            ' "30" are never set by this handler. It is also one of the steps that fill b8 and
            ' show goed3.
            lbTel2.Text = "31"
            b8.Text = "l"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "36" Then
            lbTel2.Text = "37"
            b6.Text = "h"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "44" Then
            lbTel2.Text = "45"
            b4.Text = "z"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "54" Then
            lbTel2.Text = "55"
            b4.Text = "v"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "66" Then
            ' lbTel2 takes "65" to "66" via lb6_Click, "66" to "67" here, and "67" to "68" via
            ' lb6_Click again. Its last three steps therefore alternate lb6, lb5, lb6.
            lbTel2.Text = "67"
            b6.Text = "g"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "4" Then
            ' For lbTel3 this handler accepts "4", "18", "26", "33", "43", "54" and "65".
            ' lb6_Click accepts "7", "14", "28", "38" and "53" for the same counter.
            lbTel3.Text = "5"
            b4.Text = "z"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "18" Then
            ' This is another two-value skip, from "18" straight to "21", again paired with b8 and
            ' goed3.
            lbTel3.Text = "21"
            b8.Text = "l"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "26" Then
            lbTel3.Text = "27"
            b6.Text = "g"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "33" Then
            lbTel3.Text = "34"
            b3.Text = "k"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "43" Then
            lbTel3.Text = "44"
            b3.Text = "k"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "54" Then
            lbTel3.Text = "55"
            b4.Text = "l"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "65" Then
            lbTel3.Text = "66"
            b5.Text = "n"
            goed1.Visible = True
            goedx.Visible = True


        ElseIf lbTel4.Text = "5" Then
            ' The lbTel4 branches repeat the lbTel1 branches value for value, with the same
            ' letters and goed labels. They only run when lbTel1 through lbTel3 match nothing.
            lbTel4.Text = "6"
            b5.Text = "p"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "15" Then
            lbTel4.Text = "16"
            b5.Text = "p"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "23" Then
            lbTel4.Text = "24"
            b3.Text = "f"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "33" Then
            lbTel4.Text = "34"
            b3.Text = "v"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "45" Then
            lbTel4.Text = "46"
            b5.Text = "p"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "56" Then
            lbTel4.Text = "57"
            b6.Text = "t"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "64" Then
            lbTel4.Text = "65"
            b4.Text = "t"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "7" Then
            ' lbTel5 mirrors lbTel2 except at "28", where goed4 is shown in place of goed3.
            lbTel5.Text = "8"
            b7.Text = "s"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "15" Then
            lbTel5.Text = "16"
            b5.Text = "p"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "28" Then
            lbTel5.Text = "31"
            b8.Text = "l"
            goed4.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "36" Then
            lbTel5.Text = "37"
            b6.Text = "h"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "44" Then
            lbTel5.Text = "45"
            b4.Text = "z"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "54" Then
            lbTel5.Text = "55"
            b4.Text = "v"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "66" Then
            lbTel5.Text = "67"
            b6.Text = "g"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "4" Then
            ' lbTel6 mirrors lbTel3 except at "18", which shows goed4 instead of goed3.
            lbTel6.Text = "5"
            b4.Text = "z"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "18" Then
            lbTel6.Text = "21"
            b8.Text = "l"
            goed4.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "26" Then
            lbTel6.Text = "27"
            b6.Text = "g"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "33" Then
            lbTel6.Text = "34"
            b3.Text = "k"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "43" Then
            lbTel6.Text = "44"
            b3.Text = "k"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "54" Then
            lbTel6.Text = "55"
            b4.Text = "l"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "65" Then
            lbTel6.Text = "66"
            b5.Text = "n"
            goed1.Visible = True
            goedx.Visible = True
        Else
            ' No counter matched, so none is changed and the same step can be tried again. Nothing
            ' in this file hides fout1 or foutx or restores lb5's colour, so they stay as set
            ' here.
            fout1.Visible = True
            foutx.Visible = True
            lb5.BackColor = Color.LightSkyBlue
        End If

    End Sub

    ''' <summary>
    ''' Follows the same scheme as lb5_Click, with its own table of accepted values. The two tables
    ''' interleave: lbTel1 is accepted here at "22" and by lb5_Click at "23", so that pair of steps
    ''' needs lb6 then lb5.
    ''' </summary>
    Private Sub lb6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb6.Click


        If lbTel1.Text = "6" Then
            ' "6" is the value lb5_Click leaves after step "5", so clicking lb6 here continues
            ' that sequence to "7".
            lbTel1.Text = "7"
            b6.Text = "w"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "16" Then
            lbTel1.Text = "17"
            b6.Text = "z"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "22" Then
            lbTel1.Text = "23"
            b2.Text = "d"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "26" Then
            lbTel1.Text = "27"
            b6.Text = "d"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "32" Then
            ' Afterwards lbTel1 holds "33", which lb5_Click accepts next, moving it to "34" and
            ' writing into b3.
            lbTel1.Text = "33"
            b2.Text = "k"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "46" Then
            lbTel1.Text = "47"
            b6.Text = "z"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "53" Then
            lbTel1.Text = "54"
            b3.Text = "m"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "63" Then
            lbTel1.Text = "64"
            b3.Text = "m"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "2" Then
            ' These lbTel2 tests run only when lbTel1 holds none of the eight values tested above.
            lbTel2.Text = "3"
            b2.Text = "k"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "12" Then
            lbTel2.Text = "13"
            b2.Text = "k"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "24" Then
            lbTel2.Text = "25"
            b4.Text = "z"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "27" Then
            ' This sets lbTel2 to "28", the value at which lb5_Click makes its jump to "31".
            lbTel2.Text = "28"
            b7.Text = "z"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "33" Then
            lbTel2.Text = "34"
            b3.Text = "n"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "45" Then
            lbTel2.Text = "46"
            b5.Text = "j"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "58" Then
            ' Skips "59" and "60". Like the other jumps in this file, it writes to b8 and shows
            ' goed3 for this counter; the lbTel5 version shows goed4.
            lbTel2.Text = "61"
            b8.Text = "z"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "65" Then
            lbTel2.Text = "66"
            b5.Text = "p"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "67" Then
            lbTel2.Text = "68"
            b7.Text = "p"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "7" Then
            ' lbTel3's steps here are "7", "14", "28", "38" and "53". Two of them, "28" and "38",
            ' jump three values and fill b8.
            lbTel3.Text = "8"
            b7.Text = "j"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "14" Then
            lbTel3.Text = "15"
            b4.Text = "z"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "28" Then
            lbTel3.Text = "31"
            b8.Text = "m"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "38" Then
            lbTel3.Text = "41"
            b8.Text = "z"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "53" Then
            lbTel3.Text = "54"
            b3.Text = "k"
            goed1.Visible = True
            goedx.Visible = True


        ElseIf lbTel4.Text = "6" Then
            ' The lbTel4 branches repeat the lbTel1 branches above exactly, with the same values,
            ' letters and goed labels.
            lbTel4.Text = "7"
            b6.Text = "w"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "16" Then
            lbTel4.Text = "17"
            b6.Text = "z"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "22" Then
            lbTel4.Text = "23"
            b2.Text = "d"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "26" Then
            lbTel4.Text = "27"
            b6.Text = "d"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "32" Then
            lbTel4.Text = "33"
            b2.Text = "k"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "46" Then
            lbTel4.Text = "47"
            b6.Text = "z"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "53" Then
            lbTel4.Text = "54"
            b3.Text = "m"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "63" Then
            lbTel4.Text = "64"
            b3.Text = "m"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "2" Then
            ' lbTel5 mirrors lbTel2 except at "58", which shows goed4 instead of goed3.
            lbTel5.Text = "3"
            b2.Text = "k"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "12" Then
            lbTel5.Text = "13"
            b2.Text = "k"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "24" Then
            lbTel5.Text = "25"
            b4.Text = "z"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "27" Then
            lbTel5.Text = "28"
            b7.Text = "z"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "33" Then
            lbTel5.Text = "34"
            b3.Text = "n"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "45" Then
            lbTel5.Text = "46"
            b5.Text = "j"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "58" Then
            lbTel5.Text = "61"
            b8.Text = "z"
            goed4.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "65" Then
            lbTel5.Text = "66"
            b5.Text = "p"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "67" Then
            lbTel5.Text = "68"
            b7.Text = "p"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "7" Then
            ' lbTel6 mirrors lbTel3 except at "28" and "38", which show goed4 instead of goed3.
            lbTel6.Text = "8"
            b7.Text = "j"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "14" Then
            lbTel6.Text = "15"
            b4.Text = "z"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "28" Then
            lbTel6.Text = "31"
            b8.Text = "m"
            goed4.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "38" Then
            lbTel6.Text = "41"
            b8.Text = "z"
            goed4.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "53" Then
            lbTel6.Text = "54"
            b3.Text = "k"
            goed1.Visible = True
            goedx.Visible = True

        Else
            ' No counter matched, so none is changed and the click can be retried. lb6 keeps the
            ' LightSkyBlue colour, because no branch in this file sets it back.
            fout1.Visible = True
            foutx.Visible = True
            lb6.BackColor = Color.LightSkyBlue
        End If


    End Sub

End Class
