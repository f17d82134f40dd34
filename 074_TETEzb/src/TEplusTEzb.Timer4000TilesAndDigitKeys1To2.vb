' Checks answers on this form: each clickable tile or digit key compares a counter, held as text
' in a label, against the steps at which that key is the right answer. On a match it moves the
' counter up by one and shows a "goed" label; otherwise it shows "fout" labels. Counters are
' compared as literal strings, so "11-" and "11" are different states. Timer4000 clears the
' feedback after an answer and writes the next sum, chosen by lbTel3 or lbTel5, into a row label.
' Tiles read lbTel3 and lbTel5; the digit keys read lbTel1, lbTel2 and lbTel4.
Imports System.Data.SqlServerCe


Partial Public Class TEplusTEzb
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs after an answer has moved a counter forward. It hides feedback, clears the board when a
    ''' counter reaches a round boundary, then writes the sum for the new counter value. For
    ''' example, after lb1 moves lbTel3 from "4" to "5", this tick writes "71 + 28" into lb5a and
    ''' hides goed2 and raad2.
    ''' </summary>
    Private Sub Timer4000_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer4000.Tick

        ' Disabling first makes the tick fire once. Another tick will not come until something
        ' enables Timer4000 again.
        Timer4000.Enabled = False

        ' Both goed3 labels are handled together. Whichever one is showing, the same four controls
        ' are hidden.
        If goed3b.Visible Or goed3a.Visible Then

            goed3a.Visible = False
            goed3b.Visible = False
            KlikX.Visible = False
            raad3.Visible = False

        End If

        ' "11-" starts the second set of ten sums and "22" ends it, and both counters use the same
        ' markers. The 30 lbNaM marks are hidden and the ten row texts emptied. This happens
        ' before the sums are written below, so at "11-" the new "32 + 17" in lb1a survives; in
        ' the other order it would be erased at once. At "22" nothing is written afterwards, so
        ' the board stays blank.
        If lbTel3.Text = "11-" Or lbTel3.Text = "22" Or lbTel5.Text = "11-" Or lbTel5.Text = "22" Then

            lb1a1.Visible = False
            lb1a2.Visible = False
            lb1a3.Visible = False
            lb2a1.Visible = False
            lb2a2.Visible = False
            lb2a3.Visible = False
            lb3a1.Visible = False
            lb3a2.Visible = False
            lb3a3.Visible = False
            lb4a1.Visible = False
            lb4a2.Visible = False
            lb4a3.Visible = False
            lb5a1.Visible = False
            lb5a2.Visible = False
            lb5a3.Visible = False
            lb6a1.Visible = False
            lb6a2.Visible = False
            lb6a3.Visible = False
            lb7a1.Visible = False
            lb7a2.Visible = False
            lb7a3.Visible = False
            lb8a1.Visible = False
            lb8a2.Visible = False
            lb8a3.Visible = False
            lb9a1.Visible = False
            lb9a2.Visible = False
            lb9a3.Visible = False
            lb10a1.Visible = False
            lb10a2.Visible = False
            lb10a3.Visible = False

            lb1a.Text = ""
            lb2a.Text = ""
            lb3a.Text = ""
            lb4a.Text = ""
            lb5a.Text = ""
            lb6a.Text = ""
            lb7a.Text = ""
            lb8a.Text = ""
            lb9a.Text = ""
            lb10a.Text = ""

        End If


        ' Maps the counter value to one row label. Steps 2 to 10 fill rows 2 to 10 and steps "11-"
        ' to 20 fill rows 1 to 10. Only the exact strings listed match. "1", "11", "21", "22" and
        ' any other text write nothing.
        If lbTel3.Text = "2" Then

            lb2a.Text = "65 + 32"

        ElseIf lbTel3.Text = "3" Then

            lb3a.Text = "45 + 54"

        ElseIf lbTel3.Text = "4" Then

            lb4a.Text = "37 + 12"

        ElseIf lbTel3.Text = "5" Then

            lb5a.Text = "71 + 28"

        ElseIf lbTel3.Text = "6" Then

            lb6a.Text = "52 + 26"

        ElseIf lbTel3.Text = "7" Then

            lb7a.Text = "32 + 67"

        ElseIf lbTel3.Text = "8" Then

            lb8a.Text = "42 + 16"

        ElseIf lbTel3.Text = "9" Then

            lb9a.Text = "26 + 62"

        ElseIf lbTel3.Text = "10" Then

            lb10a.Text = "65 + 34"

        ElseIf lbTel3.Text = "11-" Then

            lb1a.Text = "32 + 17"

        ElseIf lbTel3.Text = "12" Then

            lb2a.Text = "55 + 24"

        ElseIf lbTel3.Text = "13" Then

            lb3a.Text = "72 + 25"

        ElseIf lbTel3.Text = "14" Then

            lb4a.Text = "43 + 54"

        ElseIf lbTel3.Text = "15" Then

            lb5a.Text = "41 + 18"

        ElseIf lbTel3.Text = "16" Then

            lb6a.Text = "15 + 73"

        ElseIf lbTel3.Text = "17" Then

            lb7a.Text = "34 + 54"

        ElseIf lbTel3.Text = "18" Then

            lb8a.Text = "43 + 25"

        ElseIf lbTel3.Text = "19" Then

            lb9a.Text = "26 + 72"

        ElseIf lbTel3.Text = "20" Then

            lb10a.Text = "42 + 46"

        End If

        ' lbTel5 uses the same table of sums as lbTel3. This block runs second, so if both
        ' counters match, its write to a row label is the one that stays.
        If lbTel5.Text = "2" Then

            lb2a.Text = "65 + 32"

        ElseIf lbTel5.Text = "3" Then

            lb3a.Text = "45 + 54"

        ElseIf lbTel5.Text = "4" Then

            lb4a.Text = "37 + 12"

        ElseIf lbTel5.Text = "5" Then

            lb5a.Text = "71 + 28"

        ElseIf lbTel5.Text = "6" Then

            lb6a.Text = "52 + 26"

        ElseIf lbTel5.Text = "7" Then

            lb7a.Text = "32 + 67"

        ElseIf lbTel5.Text = "8" Then

            lb8a.Text = "42 + 16"

        ElseIf lbTel5.Text = "9" Then

            lb9a.Text = "26 + 62"

        ElseIf lbTel5.Text = "10" Then

            lb10a.Text = "65 + 34"

        ElseIf lbTel5.Text = "11-" Then

            lb1a.Text = "32 + 17"

        ElseIf lbTel5.Text = "12" Then

            lb2a.Text = "55 + 24"

        ElseIf lbTel5.Text = "13" Then

            lb3a.Text = "72 + 25"

        ElseIf lbTel5.Text = "14" Then

            lb4a.Text = "43 + 54"

        ElseIf lbTel5.Text = "15" Then

            lb5a.Text = "41 + 18"

        ElseIf lbTel5.Text = "16" Then

            lb6a.Text = "15 + 73"

        ElseIf lbTel5.Text = "17" Then

            lb7a.Text = "34 + 54"

        ElseIf lbTel5.Text = "18" Then

            lb8a.Text = "43 + 25"

        ElseIf lbTel5.Text = "19" Then

            lb9a.Text = "26 + 72"

        ElseIf lbTel5.Text = "20" Then

            lb10a.Text = "42 + 46"

        End If

        ' Only the first visible label in this order is hidden, along with the raad label paired
        ' with it. Note that goed3c is paired with raad2, not with a raad3 label.
        If goed1.Visible Then

            goed1.Visible = False
            raad1.Visible = False

        ElseIf goed2.Visible Then

            goed2.Visible = False
            raad2.Visible = False

        ElseIf goed3c.Visible Then

            goed3c.Visible = False
            raad2.Visible = False

        ElseIf goed3.Visible Then

            goed3.Visible = False
            raad3.Visible = False

        End If

    End Sub

    ''' <summary>
    ''' Each tile handler follows one pattern. It accepts the tile only at listed counter values,
    ''' sets the counter to the next step, and shows one of goed1, goed2 or goed3 along with goedx.
    ''' Any other state shows fout1 and foutx. lb1 is accepted only at lbTel3 step "4".
    ''' </summary>
    Private Sub lb1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb1.Click

        If lbTel3.Text = "4" Then

            lbTel3.Text = "5"
            goed2.Visible = True
            goedx.Visible = True

        Else

            ' A wrong tile leaves both counters unchanged, so the same step can be tried again.
            fout1.Visible = True
            foutx.Visible = True

        End If

    End Sub

    Private Sub lb2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb2.Click

        If lbTel3.Text = "8" Then

            lbTel3.Text = "9"
            goed2.Visible = True
            goedx.Visible = True

        Else

            fout1.Visible = True
            foutx.Visible = True

        End If

    End Sub

    ''' <summary>
    ''' Step "11-" is left only through this tile, and it moves lbTel3 to "12".
    ''' </summary>
    Private Sub lb3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb3.Click

        If lbTel3.Text = "11-" Then

            lbTel3.Text = "12"
            goed1.Visible = True
            goedx.Visible = True

        Else

            fout1.Visible = True
            foutx.Visible = True

        End If

    End Sub

    ''' <summary>
    ''' lbTel3 is tested before lbTel5. If both counters sit at accepted values, only lbTel3 moves
    ''' forward on this click.
    ''' </summary>
    Private Sub lb4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb4.Click

        If lbTel3.Text = "15" Then

            lbTel3.Text = "16"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "4" Then

            lbTel5.Text = "5"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "11-" Then

            lbTel5.Text = "12"
            goed1.Visible = True
            goedx.Visible = True

        Else

            fout1.Visible = True
            foutx.Visible = True

        End If

    End Sub

    ''' <summary>
    ''' lb5 serves three different steps: lbTel3 at "1" and "12", and lbTel5 at "8". Which feedback
    ''' label shows depends on the branch taken.
    ''' </summary>
    Private Sub lb5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb5.Click

        If lbTel3.Text = "1" Then

            lbTel3.Text = "2"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "12" Then

            lbTel3.Text = "13"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "8" Then

            lbTel5.Text = "9"
            goed2.Visible = True
            goedx.Visible = True

        Else

            fout1.Visible = True
            foutx.Visible = True

        End If

    End Sub

    Private Sub lb6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb6.Click

        If lbTel3.Text = "13" Then

            lbTel3.Text = "14"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "18" Then

            lbTel3.Text = "19"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "15" Then

            lbTel5.Text = "16"
            goed1.Visible = True
            goedx.Visible = True

        Else

            fout1.Visible = True
            foutx.Visible = True

        End If

    End Sub

    Private Sub lb7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb7.Click

        If lbTel3.Text = "6" Then

            lbTel3.Text = "7"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "1" Then

            lbTel5.Text = "2"
            goed1.Visible = True
            goedx.Visible = True

        Else

            fout1.Visible = True
            foutx.Visible = True

        End If

    End Sub

    Private Sub lb8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb8.Click

        If lbTel3.Text = "5" Then

            lbTel3.Text = "6"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "18" Then

            lbTel5.Text = "19"
            goed2.Visible = True
            goedx.Visible = True

        Else

            fout1.Visible = True
            foutx.Visible = True

        End If

    End Sub

    Private Sub lb9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb9.Click

        If lbTel3.Text = "2" Then

            lbTel3.Text = "3"
            goed2.Visible = True
            goedx.Visible = True

        Else

            fout1.Visible = True
            foutx.Visible = True

        End If

    End Sub

    ''' <summary>
    ''' At lbTel3 "10" this tile sets the counter to "11", not "11-". It shows goed3, which the
    ''' timer hides together with raad3.
    ''' </summary>
    Private Sub lb10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb10.Click

        If lbTel3.Text = "10" Then

            lbTel3.Text = "11"
            goed3.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "6" Then

            lbTel5.Text = "7"
            goed2.Visible = True
            goedx.Visible = True

        Else

            fout1.Visible = True
            foutx.Visible = True

        End If

    End Sub

    ''' <summary>
    ''' Step "20" on lbTel3 moves to "21" and shows goed3. No sum in the timer table is keyed to
    ''' "21".
    ''' </summary>
    Private Sub lb11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb11.Click

        If lbTel3.Text = "20" Then

            lbTel3.Text = "21"
            goed3.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "12" Then

            lbTel5.Text = "13"
            goed2.Visible = True
            goedx.Visible = True

        Else

            fout1.Visible = True
            foutx.Visible = True

        End If

    End Sub

    ''' <summary>
    ''' lb12 is accepted at seven steps, the most of any tile here. Branches are tried in order, and
    ''' the first matching counter value wins.
    ''' </summary>
    Private Sub lb12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb12.Click

        If lbTel3.Text = "3" Then

            lbTel3.Text = "4"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "14" Then

            lbTel3.Text = "15"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "17" Then

            lbTel3.Text = "18"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "9" Then

            lbTel5.Text = "10"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "16" Then

            lbTel5.Text = "17"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "17" Then

            lbTel5.Text = "18"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "20" Then

            lbTel5.Text = "21"
            goed3.Visible = True
            goedx.Visible = True

        Else

            fout1.Visible = True
            foutx.Visible = True

        End If

    End Sub

    Private Sub lb13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb13.Click

        If lbTel3.Text = "9" Then

            lbTel3.Text = "10"
            goed1.Visible = True
            goedx.Visible = True

        Else

            fout1.Visible = True
            foutx.Visible = True

        End If


    End Sub

    ''' <summary>
    ''' lbTel5 steps "13" and "14" both use this tile, so clicking it twice in a row moves lbTel5
    ''' from "13" to "15".
    ''' </summary>
    Private Sub lb14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb14.Click

        If lbTel3.Text = "7" Then

            lbTel3.Text = "8"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "2" Then

            lbTel5.Text = "3"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "13" Then

            lbTel5.Text = "14"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "14" Then

            lbTel5.Text = "15"
            goed2.Visible = True
            goedx.Visible = True

        Else

            fout1.Visible = True
            foutx.Visible = True

        End If

    End Sub

    ''' <summary>
    ''' The same step, "19", is accepted on either counter and moves it to "20".
    ''' </summary>
    Private Sub lb15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb15.Click

        If lbTel3.Text = "19" Then

            lbTel3.Text = "20"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "19" Then

            lbTel5.Text = "20"
            goed1.Visible = True
            goedx.Visible = True

        Else

            fout1.Visible = True
            foutx.Visible = True

        End If

    End Sub

    ''' <summary>
    ''' At lbTel5 "10" this moves to "11" and shows goed3. The other lbTel5 branches here show goed1
    ''' or goed2.
    ''' </summary>
    Private Sub lb16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb16.Click

        If lbTel3.Text = "16" Then

            lbTel3.Text = "17"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "3" Then

            lbTel5.Text = "4"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "5" Then

            lbTel5.Text = "6"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "7" Then

            lbTel5.Text = "8"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "10" Then

            lbTel5.Text = "11"
            goed3.Visible = True
            goedx.Visible = True

        Else

            fout1.Visible = True
            foutx.Visible = True

        End If

    End Sub

    ''' <summary>
    ''' The digit keys follow the same pattern as the tiles, using the counters lbTel1, lbTel2 and
    ''' lbTel4. On a match the key writes its own digit, "1" here, into the place label for that
    ''' step, moves the counter forward one, and shows a goed label for the matching part.
    ''' </summary>
    Private Sub Klik1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik1.Click

        ' lbTel1 is checked first, then lbTel2, then lbTel4. Within each counter, every accepted
        ' step is a separate literal string.
        If lbTel1.Text = "43" Then

            lbTel1.Text = "44"
            ' The digit goes into a place label such as tien2 or een2. Which label is filled
            ' depends only on the step; for example, step "43" moves to "44" and puts "1" in
            ' tien2.
            tien2.Text = "1"

            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "45" Then

            lbTel1.Text = "46"
            tien3.Text = "1"

            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "104" Then

            lbTel1.Text = "105"
            een2.Text = "1"

            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "109" Then

            lbTel1.Text = "110"
            een5.Text = "1"

            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "63" Then

            lbTel2.Text = "64"
            t2a.Text = "1"

            goed1b.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "121" Then

            lbTel2.Text = "122"
            t1a.Text = "1"

            goed1b.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "129" Then

            lbTel2.Text = "130"
            e2b.Text = "1"

            goed1b.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "42" Then

            lbTel4.Text = "43"
            e5d.Text = "1"

            goed2d.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "142" Then

            lbTel4.Text = "143"
            e15d.Text = "1"

            goed2d.Visible = True
            goedx.Visible = True

        Else

            ' Any key pressed outside an accepted step shows all four fout1 labels plus foutx at
            ' once. None of the counters change.
            fout1a.Visible = True
            fout1b.Visible = True
            fout1c.Visible = True
            fout1d.Visible = True
            foutx.Visible = True

        End If

    End Sub

    ''' <summary>
    ''' Works like Klik1 but writes "2". Some place labels are filled here at different steps: tien2
    ''' is set at lbTel1 "63" and again at "103".
    ''' </summary>
    Private Sub Klik2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik2.Click

        ' An lbTel1 step accepted here never overlaps one that Klik1 accepts. For example, step
        ' "42" moves to "43" here, and only Klik1 then accepts "43".
        If lbTel1.Text = "4" Then

            lbTel1.Text = "5"
            een2.Text = "2"

            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "9" Then

            lbTel1.Text = "10"
            een5.Text = "2"

            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "21" Then

            lbTel1.Text = "22"
            tien1.Text = "2"

            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "42" Then

            lbTel1.Text = "43"
            een1.Text = "2"

            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "48" Then

            lbTel1.Text = "49"
            een4.Text = "2"

            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "63" Then

            lbTel1.Text = "64"
            tien2.Text = "2"

            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "65" Then

            lbTel1.Text = "66"
            tien3.Text = "2"

            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "103" Then

            lbTel1.Text = "104"
            tien2.Text = "2"

            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "105" Then

            lbTel1.Text = "106"
            tien3.Text = "2"

            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "122" Then

            lbTel1.Text = "123"
            een1.Text = "2"

            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "128" Then

            lbTel1.Text = "129"
            een4.Text = "2"

            goed2a.Visible = True
            goedx.Visible = True

            '2de

        ElseIf lbTel2.Text = "3" Then

            ' The lbTel2 branches start here. Step "3" moves to "4" and writes "2" into t2a; step
            ' "43" writes to the same t2a later.
            lbTel2.Text = "4"
            t2a.Text = "2"

            goed1b.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "21" Then

            lbTel2.Text = "22"
            t1a.Text = "2"

            goed1b.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "29" Then

            lbTel2.Text = "30"
            e2b.Text = "2"

            goed1b.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "43" Then

            lbTel2.Text = "44"
            t2a.Text = "2"

            goed1b.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "62" Then

            lbTel2.Text = "63"
            e1a.Text = "2"

            goed2b.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "66" Then

            lbTel2.Text = "67"
            e3a.Text = "2"

            goed2b.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "68" Then

            lbTel2.Text = "69"
            e1b.Text = "2"

            goed2b.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "109" Then

            lbTel2.Text = "110"
            e2b.Text = "2"

            goed1b.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "52" Then

            ' The lbTel4 steps here are "52", "62", "72", "102", "122" and "192". Each one writes
            ' "2" into its own e..d label and shows goed2d.
            lbTel4.Text = "53"
            e6d.Text = "2"

            goed2d.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "62" Then

            lbTel4.Text = "63"
            e7d.Text = "2"

            goed2d.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "72" Then

            lbTel4.Text = "73"
            e8d.Text = "2"

            goed2d.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "102" Then

            lbTel4.Text = "103"
            e11d.Text = "2"

            goed2d.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "122" Then

            lbTel4.Text = "123"
            e13d.Text = "2"

            goed2d.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "192" Then

            lbTel4.Text = "193"
            e20d.Text = "2"

            goed2d.Visible = True
            goedx.Visible = True

        Else

            ' When no branch matches, the same error display is used as in Klik1, and no counter
            ' or place label is changed.
            fout1a.Visible = True
            fout1b.Visible = True
            fout1c.Visible = True
            fout1d.Visible = True
            foutx.Visible = True

        End If

    End Sub

End Class
