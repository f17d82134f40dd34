' Checks clicks on lb4x and lb5x against progress counters kept as text in lbTel1 to lbTel4. Each
' handler runs one If/ElseIf chain: the first counter whose text equals a listed value is moved to
' the next number, a fixed digit goes into one of lb1a, lb3a, lb5a, lb11a, lb13a or lb15a, and
' goedx is shown, usually with a goed marker. When nothing matches, fout1a and foutx are shown and
' no counter changes. Both handlers share the counters, so a value one handler writes can be the
' value the other tests next.
Partial Public Class plus_min_10
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Compares strings, not numbers, so the label must hold exactly "1", "8" and so on. Counters
    ''' are tried in the order lbTel1, lbTel2, lbTel3, lbTel4, and only the first matching branch
    ''' runs. A later counter is examined only when every value listed for the earlier ones fails.
    ''' </summary>
    Private Sub lb4x_Click(sender As System.Object, e As System.EventArgs) Handles lb4x.Click

        ' For example, with lbTel1 at "1" a click sets it to "2", writes "2" into lb1a and shows
        ' goed1a and goedx. A second lb4x click finds "2", which no lb4x branch lists for lbTel1,
        ' so testing moves on to lbTel2.
        If lbTel1.Text = "1" Then

            lbTel1.Text = "2"
            lb1a.Text = "2"
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "8" Then

            lbTel1.Text = "9"
            lb13a.Text = "2"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "13" Then

            lbTel1.Text = "14"
            lb3a.Text = "5"
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "25" Then

            ' The "26" written here is a value lb5x_Click tests for lbTel1. There it advances to
            ' "27" and writes "4" into lb11a, so the two handlers alternate along the counter.
            lbTel1.Text = "26"
            lb5a.Text = "6"
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "30" Then

            lbTel1.Text = "31"
            lb15a.Text = "6"
            goed3a.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "35" Then

            lbTel1.Text = "36"
            lb5a.Text = "10"
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "40" Then

            lbTel1.Text = "41"
            lb15a.Text = "10"
            goed3a.Visible = True
            goedx.Visible = True


        ElseIf lbTel1.Text = "16" Then

            lbTel1.Text = "17"
            lb11a.Text = "5"
            goed2a.Visible = True
            goedx.Visible = True


        ElseIf lbTel2.Text = "21" Then

            ' Unlike the other branches, this one shows no goed1a. It puts a message including
            ' tbNaam.Text into raad0 instead.
            lbTel2.Text = "22"
            lb1a.Text = "6"
            raad0.Text = "Klik op het passende gele vakje, " & tbNaam.Text & " !"
            goedx.Visible = True

        ElseIf lbTel2.Text = "26" Then

            lbTel2.Text = "27"
            lb11a.Text = "6"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "31" Then

            lbTel2.Text = "32"
            lb1a.Text = "10"
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "36" Then

            lbTel2.Text = "37"
            lb11a.Text = "10"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "3" Then

            ' lbTel2 and lbTel3 are tested against the same eight values with the same steps and
            ' label writes, apart from the raad0 text in the "21" case. lbTel3 therefore advances
            ' only when lbTel2 holds none of them.
            lbTel2.Text = "4"
            lb3a.Text = "2"
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "10" Then

            lbTel2.Text = "11"
            lb15a.Text = "2"
            goed3a.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "15" Then

            lbTel2.Text = "16"
            lb5a.Text = "5"
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "18" Then

            lbTel2.Text = "19"
            lb13a.Text = "5"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "21" Then

            lbTel3.Text = "22"
            lb1a.Text = "6"
            goed1a.Visible = True
            goedx.Visible = True


        ElseIf lbTel3.Text = "26" Then

            lbTel3.Text = "27"
            lb11a.Text = "6"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "31" Then

            lbTel3.Text = "32"
            lb1a.Text = "10"
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "36" Then

            lbTel3.Text = "37"
            lb11a.Text = "10"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "3" Then

            lbTel3.Text = "4"
            lb3a.Text = "2"
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "10" Then

            lbTel3.Text = "11"
            lb15a.Text = "2"
            goed3a.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "15" Then

            lbTel3.Text = "16"
            lb5a.Text = "5"
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "18" Then

            lbTel3.Text = "19"
            lb13a.Text = "5"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "1" Then

            lbTel4.Text = "2"
            lb1a.Text = "2"
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "10" Then

            lbTel4.Text = "11"
            lb15a.Text = "2"
            goed3a.Visible = True
            goedx.Visible = True


        ElseIf lbTel4.Text = "23" Then

            lbTel4.Text = "24"
            lb3a.Text = "6"
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "28" Then

            lbTel4.Text = "29"
            lb13a.Text = "6"
            goed2a.Visible = True
            goedx.Visible = True


        ElseIf lbTel4.Text = "33" Then

            lbTel4.Text = "34"
            lb3a.Text = "10"
            goed1a.Visible = True
            goedx.Visible = True


        ElseIf lbTel4.Text = "38" Then

            lbTel4.Text = "39"
            lb13a.Text = "10"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "15" Then

            ' "16" is itself listed just below, so two lb4x clicks in a row both succeed here. The
            ' first writes "5" into lb5a, and the second moves lbTel4 to "17" and writes "5" into
            ' lb11a, provided no earlier counter matches first.
            lbTel4.Text = "16"
            lb5a.Text = "5"
            goed1a.Visible = True
            goedx.Visible = True


        ElseIf lbTel4.Text = "16" Then

            lbTel4.Text = "17"
            lb11a.Text = "5"
            goed2a.Visible = True
            goedx.Visible = True

        Else
            ' No counter held a listed value. The counters and answer labels stay unchanged, so
            ' repeating the click tests the same state again. These handlers only ever make
            ' markers visible, never hidden.
            fout1a.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Same pattern as lb4x_Click with its own value table, and the two tables interleave. For
    ''' example, lb4x_Click moves lbTel4 from "10" to "11", and this handler then moves it from "11"
    ''' to "12" and writes "3" into lb1a.
    ''' </summary>
    Private Sub lb5x_Click(sender As System.Object, e As System.EventArgs) Handles lb5x.Click

        If lbTel1.Text = "3" Then

            ' The marker follows the label group: goed1a for lb1a, lb3a and lb5a; goed2a for lb11a
            ' and lb13a; goed3a for lb15a.
            lbTel1.Text = "4"
            lb3a.Text = "7"
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "6" Then

            lbTel1.Text = "7"
            lb11a.Text = "7"
            goed2a.Visible = True
            goedx.Visible = True


        ElseIf lbTel1.Text = "11" Then

            lbTel1.Text = "12"
            lb1a.Text = "3"
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "31" Then

            lbTel1.Text = "32"
            lb1a.Text = "4"
            goed1a.Visible = True
            goedx.Visible = True


        ElseIf lbTel1.Text = "23" Then

            lbTel1.Text = "24"
            lb3a.Text = "4"
            goed1a.Visible = True
            goedx.Visible = True


        ElseIf lbTel1.Text = "26" Then

            lbTel1.Text = "27"
            lb11a.Text = "4"
            goed2a.Visible = True
            goedx.Visible = True


        ElseIf lbTel1.Text = "18" Then

            lbTel1.Text = "19"
            lb13a.Text = "3"
            goed2a.Visible = True
            goedx.Visible = True


        ElseIf lbTel1.Text = "38" Then

            lbTel1.Text = "39"
            lb13a.Text = "4"
            goed2a.Visible = True
            goedx.Visible = True


        ElseIf lbTel2.Text = "13" Then

            ' As in lb4x_Click, lbTel2 and lbTel3 share one table (13, 20, 33, 40, 5, 8, 25, 28)
            ' with identical writes, and lbTel2 takes precedence.
            lbTel2.Text = "14"
            lb3a.Text = "3"
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "20" Then

            lbTel2.Text = "21"
            lb15a.Text = "3"
            goed3a.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "33" Then

            lbTel2.Text = "34"
            lb3a.Text = "4"
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "40" Then

            lbTel2.Text = "41"
            lb15a.Text = "4"
            goed3a.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "5" Then

            lbTel2.Text = "6"
            lb5a.Text = "7"
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "8" Then

            lbTel2.Text = "9"
            lb13a.Text = "7"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "25" Then

            lbTel2.Text = "26"
            lb5a.Text = "4"
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "28" Then

            lbTel2.Text = "29"
            lb13a.Text = "4"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "13" Then

            lbTel3.Text = "14"
            lb3a.Text = "3"
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "20" Then

            lbTel3.Text = "21"
            lb15a.Text = "3"
            goed3a.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "33" Then

            lbTel3.Text = "34"
            lb3a.Text = "4"
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "40" Then

            lbTel3.Text = "41"
            lb15a.Text = "4"
            goed3a.Visible = True
            goedx.Visible = True


        ElseIf lbTel3.Text = "5" Then

            lbTel3.Text = "6"
            lb5a.Text = "7"
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "8" Then

            lbTel3.Text = "9"
            lb13a.Text = "7"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "25" Then

            lbTel3.Text = "26"
            lb5a.Text = "4"
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "28" Then

            lbTel3.Text = "29"
            lb13a.Text = "4"
            goed2a.Visible = True
            goedx.Visible = True


        ElseIf lbTel4.Text = "11" Then

            lbTel4.Text = "12"
            lb1a.Text = "3"
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "20" Then

            lbTel4.Text = "21"
            lb15a.Text = "3"
            goed3a.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "31" Then

            lbTel4.Text = "32"
            lb1a.Text = "4"
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "40" Then

            lbTel4.Text = "41"
            lb15a.Text = "4"
            goed3a.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "5" Then

            lbTel4.Text = "6"
            lb5a.Text = "7"
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "6" Then

            lbTel4.Text = "7"
            lb11a.Text = "7"
            goed2a.Visible = True
            goedx.Visible = True

        Else : If lbTel4.Text = "25" Then

            ' The colon after Else starts an If nested inside the outer Else, so the two End If
            ' lines close the inner block, then the outer one. It behaves like a flat ElseIf
            ' chain: these tests run only after every earlier one failed.
            lbTel4.Text = "26"
            lb5a.Text = "4"
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "26" Then

            ' Because the branch above leaves lbTel4 at "26", two lb5x clicks in a row move it
            ' from "25" to "27". They write "4" into lb5a and then into lb11a.
            lbTel4.Text = "27"
            lb11a.Text = "4"
            goed2a.Visible = True
            goedx.Visible = True

        Else
            ' Same failure display as in lb4x_Click, with no counter or answer label changed.
            fout1a.Visible = True
                foutx.Visible = True
            End If
        End If
    End Sub

End Class
