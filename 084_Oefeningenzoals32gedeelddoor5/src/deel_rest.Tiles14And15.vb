' Handles clicks on two answer tiles by reading an exercise number as text from the counter label
' lbTel4, or from lbTel5 when lbTel4 matches none of its listed values. lb14 approves exercises 6
' and 15: it advances whichever counter matched by one and shows an approval picture with goedx.
' Every other listed number tints the tile tied to that exercise LemonChiffon and shows f1 and
' foutx. lb15 has no approving branch at all. The two handlers share no variables, only the form's
' controls (counter text, tile colours and picture visibility), and neither handler ever hides a
' picture or restores a colour.
Partial Public Class deel_rest
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Click handler for the answer label lb14. The exercise number is read as text from lbTel4, or
    ''' from lbTel5 if lbTel4 matches none of the listed values. Exercises 6 and 15 take lb14 as the
    ''' right answer. Every other listed number takes the wrong-answer path. A number with no
    ''' branch, including empty text, does nothing.
    ''' </summary>
    Private Sub lb14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb14.Click
        ' The comparisons are exact string matches, so the counter text must be the bare number. A
        ' value with spaces or other characters falls through to the next branch or matches
        ' nothing.
        If lbTel4.Text = "6" Then
            ' A right answer moves the counter on by exactly one, 6 to 7. This is the only place
            ' here that changes lbTel4.
            lbTel4.Text = "7"
            ' Each right exercise has its own approval picture: g2 for exercise 6, g1 for exercise
            ' 15. goedx is shown alongside it either way.
            g2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "15" Then
            ' Exercise 15 advances to 16, and 16 is itself a listed wrong-answer value that tints
            ' lb3. So a second click on lb14 straight after approving exercise 15 tints lb3 and
            ' shows f1 and foutx instead of approving again.
            lbTel4.Text = "16"
            ' Exercise 15 uses g1 while exercise 6 uses g2, so which approval picture appears is
            ' what tells the two right answers apart.
            g1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "7" Then
            ' 7 is the value exercise 6 leaves behind after a right answer. Clicking lb14 twice in
            ' a row therefore goes 6 to 7 on the first click, then lands here and tints lb1 on the
            ' second.
            lb1.BackColor = Color.LemonChiffon
            ' No branch in these handlers sets Visible back to False. If an approval came first,
            ' goedx and its g picture stay shown alongside f1 and foutx.
            f1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "14" Then
            ' Exercises 7 and 14 both point at lb1, so a tinted lb1 alone does not tell which of
            ' the two exercises was active.
            lb1.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "3" Then
            ' Exercises 3 and 20 share lb2, just as 9 and 16 share lb3 below. Every highlighted
            ' tile can stand for two exercise numbers.
            lb2.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "20" Then
            lb2.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "9" Then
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
            ' The text "11-" is compared literally, including its last character. A counter
            ' holding plain "11", which lb10_Click writes after a right answer, matches no branch
            ' in this handler.
            lb8.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "2" Then
            ' In an If/ElseIf chain only the first condition that holds runs. With lbTel4 at "2"
            ' this branch tints lb9 and the rest of the chain, including every lbTel5 test, is
            ' skipped.
            lb9.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "10" Then
            ' Exercise 10 tints lb10 here, while lb10_Click treats the same value as its right
            ' answer. Each step value approves only on its own tile.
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

        ElseIf lbTel4.Text = "2" Then
            lb15.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "5" Then
            ' Exercises 5 and 18 both tint lb16. 18 is also the value lb11_Click writes after
            ' approving exercise 17.
            lb16.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "18" Then
            lb16.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "6" Then
            ' Mirrors the lbTel4 right case. Only lbTel5 is advanced here, 6 to 7, and lbTel4 is
            ' left as it was.
            lbTel5.Text = "7"
            ' Reached only when lbTel4 holds none of the lbTel4 values above. Example: lbTel4
            ' empty and lbTel5 at "6" gives lbTel5 "7" and shows g2, the same picture as the
            ' lbTel4 path.
            g2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "15" Then
            ' Exercise 15 on lbTel5 advances it to 16 and shows g1.
            lbTel5.Text = "16"
            g1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "7" Then
            ' Worked case: lbTel4 "0" matches nothing above, lbTel5 "7" lands here, and lb1 is
            ' tinted. With lbTel4 at "7" as well, the lbTel4 branch would already have run and
            ' this line would not be reached.
            lb1.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "14" Then
            lb1.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True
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
            lb8.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "2" Then
            lb9.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "10" Then
            ' Exercise 10 on lbTel5 tints lb10 exactly as it does for lbTel4. The two counter
            ' sections repeat the same number-to-tile table.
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

        ElseIf lbTel5.Text = "2" Then
            lb15.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "5" Then
            ' lbTel5 at "5" or "18" tints lb16, mirroring the lbTel4 pair above. Any change to the
            ' table has to be made in both sections.
            lb16.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "18" Then
            lb16.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Click handler for the answer label lb15. None of its branches shows goedx or changes a
    ''' counter, so every listed exercise number leads to the wrong-answer display. As in
    ''' lb14_Click, lbTel4 is checked first and lbTel5 only when lbTel4 matches nothing. Unlisted
    ''' text does nothing.
    ''' </summary>
    Private Sub lb15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb15.Click
        ' The mapping from exercise number to highlighted label matches lb14_Click. For example,
        ' exercise 7 tints lb1 and exercise 19 tints lb6.
        If lbTel4.Text = "7" Then
            ' Example of the order rule: lbTel4 at "7" and lbTel5 at "6" tints lb1 only. lbTel5 is
            ' never read, so its own value cannot tint lb14.
            lb1.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "14" Then
            lb1.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "3" Then
            lb2.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "20" Then
            lb2.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "9" Then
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
            ' With lbTel4 at "2" this branch tints lb9. The lbTel4 section of this handler has no
            ' other branch for "2".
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
        elseif lbTel4.Text = "6" Then
            ' The counter is left unchanged on this path, so the same exercise stays active and
            ' the tile can be clicked again.
            lb14.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "15" Then
            lb14.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "5" Then
            ' lbTel4 at "5" or "18" tints lb16. After this the lbTel4 section ends, and only then
            ' is lbTel5 compared.
            lb16.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True
        ElseIf lbTel4.Text = "18" Then
            lb16.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "7" Then
            lb1.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "14" Then
            lb1.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True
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
            lb8.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "2" Then
            ' lbTel5 at "2" tints lb9. This is the first lbTel5 test for "2", so the chain stops
            ' here.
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
        elseif lbTel5.Text = "6" Then
            ' lbTel5 at "6" or "15" tints lb14, matching the lbTel4 branches for the same numbers.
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
            ' If lbTel5 also matches nothing, the handler ends without changing any control, so a
            ' click with both counters unlisted has no visible effect.
            lb16.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True
        ElseIf lbTel5.Text = "18" Then
            lb16.BackColor = Color.LemonChiffon
            f1.Visible = True
            foutx.Visible = True
        End If
    End Sub
End Class
