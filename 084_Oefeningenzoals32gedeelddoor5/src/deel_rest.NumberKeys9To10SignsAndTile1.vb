' Runs a click-to-answer arithmetic exercise on a form, with each step's position kept as text in
' the labels lbTel1 to lbTel5. Each button handler compares those labels, in a fixed order,
' against the steps at which that button is the right answer. On a match it writes the digit or
' sign into a display label, moves that counter on, and shows a success image. Otherwise it shows
' error images and the counter stays put. Because all handlers read and write the same counters, a
' correct click on one button sets up the step another button expects next. For example, times at
' lbTel1 = 65 gives 66, which is the value Klik9 accepts.
Partial Public Class deel_rest
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The ElseIf chain tests lbTel1 first, then lbTel2, then lbTel3. A value matching in an
    ''' earlier counter stops the search, so each click advances at most one counter. A wrong click
    ''' leaves every counter unchanged and the child can retry the same step.
    ''' </summary>
    Private Sub Klik9_Click(sender As System.Object, e As System.EventArgs) Handles Klik9.Click
        ' The match is on the label text rather than a number, so only the exact text "42" counts,
        ' not " 42" or "042". A counter moves on only when one of these handlers writes its next
        ' value.
        If lbTel1.Text = "42" Then
            lbTel1.Text = "43"
            ' Which display label gets the 9 and which goed image appears are fixed for each step.
            ' Here e1 is filled and goed2 is shown, while other steps pair different labels with
            ' goed1 or goed3.
            e1.Text = "9"
            goed2.Visible = True
            ' goedx appears on every accepted click in these handlers, alongside the image for
            ' that step.
            goedx.Visible = True
        ElseIf lbTel1.Text = "48" Then
            ' This step jumps from 48 to 51, so steps 49 and 50 are never passed through by this
            ' button.
            lbTel1.Text = "51"
            e2.Text = "9"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "63" Then
            ' Klikmaal accepts 63 + 2 = 65, so a correct 9 here sets up the times step two clicks
            ' later.
            lbTel1.Text = "64"
            quot.Text = "9"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "66" Then
            ' This step follows the times sign: Klikmaal turns 65 into 66, and a 9 here then
            ' writes fac2 and gives 67.
            lbTel1.Text = "67"
            fac2.Text = "9"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "94" Then
            ' Klik9 turns 94 into 95, which is one of the values Klikmaal accepts, so the next
            ' correct click is the times sign.
            lbTel1.Text = "95"
            fac1.Text = "9"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "3" Then
            lbTel2.Text = "4"
            quot.Text = "9"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "5" Then
            ' This sets lbTel2 to 6, the first value Klikmin accepts, so a correct 9 followed by
            ' minus takes the counter from 5 to 7.
            lbTel2.Text = "6"
            e0.Text = "9"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "10" Then
            ' At 10, 130 and 190 the 9 goes to quot1 with goed2. At 3, 123 and 183 it goes to quot
            ' with goed1.
            lbTel2.Text = "11"
            quot1.Text = "9"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "123" Then
            lbTel2.Text = "124"
            quot.Text = "9"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "130" Then
            lbTel2.Text = "131"
            quot1.Text = "9"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "183" Then
            lbTel2.Text = "184"
            quot.Text = "9"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "190" Then
            lbTel2.Text = "191"
            quot1.Text = "9"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "13" Then
            ' The lbTel3 steps write the 9 into two labels at once: quot0x and one label for that
            ' step. They show picG1 rather than a goed image.
            lbTel3.Text = "14"
            ' quot0x is overwritten at each lbTel3 step, so it holds only the latest 9, while
            ' quot7, quot11, quot17 and quot20 each keep the digit from their own step.
            quot0x.Text = "9"
            quot7.Text = "9"
            picG1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "21" Then
            lbTel3.Text = "22"
            quot0x.Text = "9"
            quot11.Text = "9"
            picG1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "33" Then
            lbTel3.Text = "34"
            quot0x.Text = "9"
            quot17.Text = "9"
            picG1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "39" Then
            lbTel3.Text = "40"
            quot0x.Text = "9"
            quot20.Text = "9"
            picG1.Visible = True
            goedx.Visible = True
        Else
            ' No counter changes on a wrong answer. These handlers only ever make feedback images
            ' visible; none of them hides one again.
            fout1.Visible = True
            fout1b.Visible = True
            foutx.Visible = True
        End If
    End Sub

    Private Sub Klik10_Click(sender As System.Object, e As System.EventArgs) Handles Klik10.Click
        If lbTel1.Text = "" Then
            lbTel1.Text = ""
            fac1.Text = "10"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "" Then
            lbTel1.Text = ""
            fac1.Text = "10"
            goed1.Visible = True
            goedx.Visible = True
        Else
            ' Only an empty lbTel1 accepts 10; any other value lands here.
            fout1.Visible = True
            fout1b.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' No step accepts the plus sign, so every click shows the error images and no counter moves.
    ''' </summary>
    Private Sub Klikplus_Click(sender As System.Object, e As System.EventArgs) Handles Klikplus.Click
        ' fout1, fout1b and foutx are the same three images every wrong branch in Klik9, Klik10,
        ' Klikmin and Klikmaal shows. Once shown, none of these handlers hides them.
        fout1.Visible = True
        fout1b.Visible = True
        foutx.Visible = True
    End Sub

    ''' <summary>
    ''' Minus is accepted when lbTel2 is 6 + 20k for k = 0 to 9 (6, 26, ..., 186), once every 20
    ''' steps. An accepted click raises the counter by one, e.g. 26 becomes 27.
    ''' </summary>
    Private Sub Klikmin_Click(sender As System.Object, e As System.EventArgs) Handles Klikmin.Click
        ' Every branch writes the same "-" into min; only the counter value differs. For example,
        ' 46 is 6 + 20 × 2, so it is accepted and becomes 47, while 45 or 47 falls to the error
        ' branch.
        If lbTel2.Text = "6" Then
            lbTel2.Text = "7"
            ' The sign is written again on each accepted step, so min shows "-" from the first
            ' accepted step on.
            min.Text = "-"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "26" Then
            lbTel2.Text = "27"
            min.Text = "-"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "46" Then
            lbTel2.Text = "47"
            min.Text = "-"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "66" Then
            lbTel2.Text = "67"
            min.Text = "-"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "86" Then
            lbTel2.Text = "87"
            min.Text = "-"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "106" Then
            lbTel2.Text = "107"
            min.Text = "-"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "126" Then
            lbTel2.Text = "127"
            min.Text = "-"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "146" Then
            lbTel2.Text = "147"
            min.Text = "-"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "166" Then
            lbTel2.Text = "167"
            min.Text = "-"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "186" Then
            lbTel2.Text = "187"
            min.Text = "-"
            goed1.Visible = True
            goedx.Visible = True
        Else
            ' lbTel1 and lbTel3 are not read here, so minus is judged only by lbTel2, whatever the
            ' other counters hold.
            fout1.Visible = True
            fout1b.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Times is accepted when lbTel1 is 5 + 10k for k = 0 to 9 (5, 15, ..., 95), once every ten
    ''' steps. An accepted click raises the counter by one, e.g. 45 becomes 46.
    ''' </summary>
    Private Sub Klikmaal_Click(sender As System.Object, e As System.EventArgs) Handles Klikmaal.Click
        ' The match is on exact text, so "5" is accepted but "05" is not. Each accepted branch
        ' writes the same "x" into maal1 and shows goed1.
        If lbTel1.Text = "5" Then
            lbTel1.Text = "6"
            maal1.Text = "x"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "15" Then
            lbTel1.Text = "16"
            maal1.Text = "x"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "25" Then
            lbTel1.Text = "26"
            maal1.Text = "x"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "35" Then
            lbTel1.Text = "36"
            maal1.Text = "x"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "45" Then
            lbTel1.Text = "46"
            maal1.Text = "x"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "55" Then
            lbTel1.Text = "56"
            maal1.Text = "x"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "65" Then
            ' The result 66 is the step at which Klik9 expects a 9 for fac2.
            lbTel1.Text = "66"
            maal1.Text = "x"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "75" Then
            lbTel1.Text = "76"
            maal1.Text = "x"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "85" Then
            lbTel1.Text = "86"
            maal1.Text = "x"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "95" Then
            ' 95 is reached through Klik9 at 94, so the 9 and times clicks alternate at the end of
            ' the lbTel1 sequence.
            lbTel1.Text = "96"
            maal1.Text = "x"
            goed1.Visible = True
            goedx.Visible = True
        Else
            ' Only lbTel1 is consulted, so times can never be the right answer for a step tracked
            ' by lbTel2 or lbTel3.
            fout1.Visible = True
            fout1b.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' The division sign is never a correct answer on this screen, so every click counts as wrong.
    ''' </summary>
    Private Sub Klikdeel_Click(sender As System.Object, e As System.EventArgs) Handles Klikdeel.Click
        ' The same three error images as in the other handlers are shown, and no counter is read
        ' or changed.
        fout1.Visible = True
        fout1b.Visible = True
        foutx.Visible = True
    End Sub

    ''' <summary>
    ''' Clicking this cell is correct only when lbTel4 or lbTel5 is at step 7 or 14. That shows g1
    ''' or g2 and raises that counter by one. At the other listed steps the counter stays put, one
    ''' of lb2 to lb16 is tinted LemonChiffon, and f1 and foutx appear. A value in neither list
    ''' falls through without an Else and leaves the form untouched.
    ''' </summary>
    Private Sub lb1_Click(sender As System.Object, e As System.EventArgs) Handles lb1.Click
        ' lbTel4 is tested in full before lbTel5. Any listed lbTel4 value decides the click, even
        ' if lbTel5 is also at a listed step.
        If lbTel4.Text = "7" Then
            lbTel4.Text = "8"
            ' g1 marks the step-7 success and g2 the step-14 success, for both lbTel4 and lbTel5.
            g1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "14" Then
            lbTel4.Text = "15"
            g2.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "3" Then
            ' Nothing in these handlers restores BackColor, so the tint stays on after later
            ' correct clicks.
            lb2.BackColor = Color.LemonChiffon
            ' The wrong branches here show f1 with foutx, not the fout1 trio used by the buttons
            ' above.
            f1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "20" Then
            lb2.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "9" Then
            ' With lbTel4 at 9, a click tints lb3 and leaves lbTel4 at 9. Repeated clicks
            ' therefore redo the same tint and images until the step changes.
            lb3.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "16" Then
            lb3.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "1" Then
            lb5.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "12" Then
            lb5.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "19" Then
            lb6.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "8" Then
            lb7.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "11-" Then
            lb8.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "2" Then
            lb9.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "10" Then
            lb10.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "17" Then
            lb11.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "13" Then
            lb12.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "4" Then
            lb13.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "6" Then
            ' Steps 6 and 15 both tint lb14, as 5 and 18 both tint lb16. Each of these pairs is 13
            ' steps apart, and so are 3 and 16 for lb2 and lb3, in the other order.
            lb14.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "15" Then
            lb14.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "2" Then
            lb15.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "5" Then
            lb16.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "18" Then
            lb16.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True

        ElseIf lbTel5.Text = "7" Then
            ' The match raises lbTel5 by one, from 7 to 8, just as the lbTel4 branch does.
            lbTel5.Text = "8"
            g1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "14" Then
            lbTel5.Text = "15"
            g2.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "3" Then
            lb2.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "20" Then
            lb2.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True

        ElseIf lbTel5.Text = "9" Then
            lb3.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "16" Then
            lb3.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True

        ElseIf lbTel5.Text = "1" Then
            lb5.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "12" Then
            lb5.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True

        ElseIf lbTel5.Text = "19" Then
            lb6.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True

        ElseIf lbTel5.Text = "8" Then
            lb7.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True

        ElseIf lbTel5.Text = "11-" Then
            ' The compared text includes the trailing minus sign, so this matches only the exact
            ' text "11-".
            lb8.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True

        ElseIf lbTel5.Text = "2" Then
            lb9.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True

        ElseIf lbTel5.Text = "10" Then
            lb10.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True

        ElseIf lbTel5.Text = "17" Then
            lb11.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True

        ElseIf lbTel5.Text = "13" Then
            lb12.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True

        ElseIf lbTel5.Text = "4" Then
            lb13.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True

        ElseIf lbTel5.Text = "6" Then
            lb14.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "15" Then
            lb14.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True


        ElseIf lbTel5.Text = "2" Then
            lb15.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True

        ElseIf lbTel5.Text = "5" Then
            lb16.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "18" Then
            ' If lbTel5 holds none of the listed values, the chain ends without an Else, and no
            ' image, tint or counter changes.
            lb16.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True
        End If
    End Sub

End Class
