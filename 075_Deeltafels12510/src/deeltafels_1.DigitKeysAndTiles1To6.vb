' Checks each button click against question counters kept as text in the lbTel labels, and moves
' the matched counter on to its next question. Each handler compares the counters in a fixed order
' against the question numbers its button answers. On the first match it writes the next number as
' text and shows goedx with a goed picture; otherwise it shows foutx with a fout picture and
' changes no counter. The Klik buttons serve lbTel2, lbTel4, lbTel6 and lbTel8, and the lb*b
' buttons serve lbTel1, lbTel3, lbTel5 and lbTel7. The label texts are the only state these
' handlers read, so one click moves at most one counter by one step, and a counter holding any
' value no branch lists sends every button to its fout branch.
Partial Public Class deeltafels_1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Klik0 answers only question 20 of each even-numbered counter and moves it to "21". No
    ''' handler in this class matches "21", so after that every button shows the wrong picture for
    ''' that counter.
    ''' </summary>
    Private Sub Klik0_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik0.Click
        ' Across the Klik handlers, each value from "1" to "20" of an even counter is matched by
        ' exactly one button, and "20" is matched only here, so at any question a counter has a
        ' single button that advances it.
        If lbTel2.Text = "20" Then
            lbTel2.Text = "21"
            ' Question 20 shows goed3a. Every other question shows a picture by its parity: odd
            ' numbers show goed1a and even numbers show goed2a. For example, "5" shows goed1a and
            ' "6" shows goed2a.
            goed3a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "20" Then
            ' The checks fall through one counter at a time. For example, with lbTel2 at "19" and
            ' lbTel4 at "20", this click skips lbTel2, moves lbTel4 to "21", and leaves lbTel2
            ' waiting for Klik8.
            lbTel4.Text = "21"
            goed3a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "20" Then
            lbTel6.Text = "21"
            goed3a.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "20" Then
            lbTel8.Text = "21"
            goed3a.Visible = True
            goedx.Visible = True
        Else
            ' These handlers only ever set pictures visible, never hidden. After mixed clicks, a
            ' right and a wrong picture can both be showing.
            fout1a.Visible = True
            foutx.Visible = True

        End If
    End Sub
    ''' <summary>
    ''' Each Klik handler checks lbTel2, lbTel4, lbTel6 and lbTel8 in that order. Only the first
    ''' counter holding a question this button answers is advanced. If two counters hold matching
    ''' values, the later ones stay put, so reordering the ElseIf chain changes which counter moves.
    ''' </summary>
    Private Sub Klik1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik1.Click
        ' Counters are compared as exact text. "5" matches, but " 5" or "05" would fall through to
        ' the wrong picture.
        If lbTel2.Text = "2" Then
            lbTel2.Text = "3"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "5" Then
            lbTel2.Text = "6"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "8" Then
            lbTel2.Text = "9"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "9" Then
            ' The next value is written as a literal, and nothing parses the text as a number, so
            ' the step from "9" to "10" needs its own branch just like every other step.
            lbTel2.Text = "10"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "10" Then
            lbTel2.Text = "11"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "14" Then
            lbTel2.Text = "15"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "15" Then
            lbTel2.Text = "16"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "16" Then
            lbTel2.Text = "17"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "17" Then
            lbTel2.Text = "18"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "18" Then
            lbTel2.Text = "19"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "5" Then
            lbTel4.Text = "6"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "5" Then
            lbTel6.Text = "6"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "5" Then
            lbTel8.Text = "6"
            goed1a.Visible = True
            goedx.Visible = True
        Else
            ' A wrong click advances no counter, so the same question stays current, and a later
            ' click on its matching button still moves it on.
            fout1a.Visible = True
            foutx.Visible = True

        End If
    End Sub
    ''' <summary>
    ''' Klik2 answers most of lbTel4's questions. lbTel2, lbTel6 and lbTel8 reach it only at
    ''' question 13.
    ''' </summary>
    Private Sub Klik2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik2.Click
        ' lbTel2 at "13" is tested before any lbTel4 branch. With lbTel2 at "13" and lbTel4 at
        ' "8", one click moves only lbTel2 to "14", and lbTel4 needs a second click.
        If lbTel2.Text = "13" Then
            lbTel2.Text = "14"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "2" Then
            lbTel4.Text = "3"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "8" Then
            lbTel4.Text = "9"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "9" Then
            lbTel4.Text = "10"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "10" Then
            lbTel4.Text = "11"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "13" Then
            lbTel4.Text = "14"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "14" Then
            lbTel4.Text = "15"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "15" Then
            lbTel4.Text = "16"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "16" Then
            lbTel4.Text = "17"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "17" Then
            lbTel4.Text = "18"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "18" Then
            lbTel4.Text = "19"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "13" Then
            lbTel6.Text = "14"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "13" Then
            lbTel8.Text = "14"
            goed1a.Visible = True
            goedx.Visible = True
        Else
            fout1a.Visible = True
            foutx.Visible = True

        End If
    End Sub
    ''' <summary>
    ''' Klik3 is matched only at "3" on each even counter, and every branch shows goed1a and moves
    ''' the counter to "4".
    ''' </summary>
    Private Sub Klik3_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik3.Click
        If lbTel2.Text = "3" Then
            lbTel2.Text = "4"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "3" Then
            lbTel4.Text = "4"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "3" Then
            lbTel6.Text = "4"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "3" Then
            lbTel8.Text = "4"
            goed1a.Visible = True
            goedx.Visible = True
        Else
            fout1a.Visible = True
            foutx.Visible = True

        End If
    End Sub
    ''' <summary>
    ''' Klik4 is matched only at "11". With lbTel4 and lbTel8 both at "11", the first click moves
    ''' lbTel4 to "12" and a second click then moves lbTel8.
    ''' </summary>
    Private Sub Klik4_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik4.Click
        If lbTel2.Text = "11" Then
            lbTel2.Text = "12"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "11" Then
            lbTel4.Text = "12"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "11" Then
            lbTel6.Text = "12"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "11" Then
            lbTel8.Text = "12"
            goed1a.Visible = True
            goedx.Visible = True
        Else
            fout1a.Visible = True
            foutx.Visible = True

        End If
    End Sub
    ''' <summary>
    ''' Klik5 answers most of lbTel6's questions. lbTel2, lbTel4 and lbTel8 reach it only at
    ''' question 6.
    ''' </summary>
    Private Sub Klik5_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik5.Click
        If lbTel2.Text = "6" Then
            lbTel2.Text = "7"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "6" Then
            lbTel4.Text = "7"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "2" Then
            lbTel6.Text = "3"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "6" Then
            lbTel6.Text = "7"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "8" Then
            lbTel6.Text = "9"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "9" Then
            lbTel6.Text = "10"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "10" Then
            lbTel6.Text = "11"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "14" Then
            lbTel6.Text = "15"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "15" Then
            lbTel6.Text = "16"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "16" Then
            lbTel6.Text = "17"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "17" Then
            lbTel6.Text = "18"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "18" Then
            lbTel6.Text = "19"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "6" Then
            lbTel8.Text = "7"
            goed2a.Visible = True
            goedx.Visible = True

        Else
            fout1a.Visible = True
            foutx.Visible = True

        End If

    End Sub
    ''' <summary>
    ''' Klik6 is matched only at "12" and always shows goed2a. Any other counter state reaches the
    ''' fout branch and leaves all four counters as they were.
    ''' </summary>
    Private Sub Klik6_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik6.Click
        If lbTel2.Text = "12" Then
            lbTel2.Text = "13"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "12" Then
            lbTel4.Text = "13"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "12" Then
            lbTel6.Text = "13"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "12" Then
            lbTel8.Text = "13"
            goed2a.Visible = True
            goedx.Visible = True
        Else
            fout1a.Visible = True
            foutx.Visible = True

        End If

    End Sub
    ''' <summary>
    ''' "1" is the lowest value any handler in this class matches. Klik7 moves the first even
    ''' counter found at "1" to "2".
    ''' </summary>
    Private Sub Klik7_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik7.Click
        If lbTel2.Text = "1" Then
            lbTel2.Text = "2"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "1" Then
            lbTel4.Text = "2"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "1" Then
            lbTel6.Text = "2"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "1" Then
            lbTel8.Text = "2"
            goed1a.Visible = True
            goedx.Visible = True
        Else
            fout1a.Visible = True
            foutx.Visible = True

        End If
    End Sub
    ''' <summary>
    ''' Klik8 moves a counter from "19" to "20", after which Klik0 is the only button that matches
    ''' it.
    ''' </summary>
    Private Sub Klik8_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik8.Click
        If lbTel2.Text = "19" Then
            lbTel2.Text = "20"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "19" Then
            lbTel4.Text = "20"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "19" Then
            lbTel6.Text = "20"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "19" Then
            lbTel8.Text = "20"
            goed1a.Visible = True
            goedx.Visible = True
        Else
            fout1a.Visible = True
            foutx.Visible = True

        End If
    End Sub
    ''' <summary>
    ''' Klik9 handles only "7". When several counters are at "7", repeated clicks advance them one
    ''' per click, in the order lbTel2, lbTel4, lbTel6, lbTel8.
    ''' </summary>
    Private Sub Klik9_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik9.Click
        If lbTel2.Text = "7" Then
            lbTel2.Text = "8"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "7" Then
            lbTel4.Text = "8"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "7" Then
            lbTel6.Text = "8"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "7" Then
            lbTel8.Text = "8"
            goed1a.Visible = True
            goedx.Visible = True
        Else
            fout1a.Visible = True
            foutx.Visible = True

        End If
    End Sub
    ''' <summary>
    ''' klik10 answers most of lbTel8's questions. lbTel2, lbTel4 and lbTel6 reach it only at
    ''' question 4.
    ''' </summary>
    Private Sub klik10_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles klik10.Click
        ' The shared question 4 is tested for lbTel2, lbTel4 and lbTel6 before any of lbTel8's own
        ' values. With lbTel6 at "4" and lbTel8 at "9", the click moves lbTel6 to "5" and lbTel8
        ' stays put.
        If lbTel2.Text = "4" Then
            lbTel2.Text = "5"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "4" Then
            lbTel4.Text = "5"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "4" Then
            lbTel6.Text = "5"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "2" Then
            lbTel8.Text = "3"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "4" Then
            lbTel8.Text = "5"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "8" Then
            lbTel8.Text = "9"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "9" Then
            lbTel8.Text = "10"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "10" Then
            lbTel8.Text = "11"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "14" Then
            lbTel8.Text = "15"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "15" Then
            lbTel8.Text = "16"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "16" Then
            lbTel8.Text = "17"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "17" Then
            lbTel8.Text = "18"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "18" Then
            lbTel8.Text = "19"
            goed2a.Visible = True
            goedx.Visible = True
        Else
            fout1a.Visible = True
            foutx.Visible = True

        End If
    End Sub
    ''' <summary>
    ''' The lb*b handlers serve the odd-numbered counters lbTel1, lbTel3, lbTel5 and lbTel7, checked
    ''' in that order. They show goed1, goed2 and fout1 instead of the "a" pictures. goedx and foutx
    ''' are shared with the Klik handlers.
    ''' </summary>
    Private Sub lb1b_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb1b.Click
        ' lbTel1, lbTel3 and lbTel5 are matched at "5", but lbTel7 is matched at "4". A click with
        ' lbTel7 at "5" and no other odd counter at "5" takes the fout1 branch.
        If lbTel1.Text = "5" Then
            lbTel1.Text = "6"
            ' The same parity rule holds in this group: odd question numbers show goed1 and even
            ' ones show goed2.
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "5" Then
            lbTel3.Text = "6"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "5" Then
            lbTel5.Text = "6"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "4" Then
            lbTel7.Text = "5"
            goed2.Visible = True
            goedx.Visible = True
        Else
            fout1.Visible = True
            foutx.Visible = True

        End If
    End Sub
    ''' <summary>
    ''' lb2b moves the first odd counter found at "17" to "18" and shows goed1. Any other counter at
    ''' "17" waits for a further click.
    ''' </summary>
    Private Sub lb2b_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb2b.Click
        If lbTel1.Text = "17" Then
            lbTel1.Text = "18"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "17" Then
            lbTel3.Text = "18"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "17" Then
            lbTel5.Text = "18"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "17" Then
            lbTel7.Text = "18"
            goed1.Visible = True
            goedx.Visible = True
        Else
            fout1.Visible = True
            foutx.Visible = True

        End If
    End Sub
    ''' <summary>
    ''' lb3b handles "16", one step before lb2b's "17", so a counter it moves to "17" is next
    ''' matched by lb2b.
    ''' </summary>
    Private Sub lb3b_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb3b.Click
        If lbTel1.Text = "16" Then
            lbTel1.Text = "17"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "16" Then
            lbTel3.Text = "17"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "16" Then
            lbTel5.Text = "17"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "16" Then
            lbTel7.Text = "17"
            goed2.Visible = True
            goedx.Visible = True
        Else
            fout1.Visible = True
            foutx.Visible = True

        End If
    End Sub
    ''' <summary>
    ''' Across the lb*b handlers, the odd counters are matched only at 5 (4 for lbTel7), 8, 9, 14,
    ''' 16 and 17. Any other value sends each of these buttons to its fout1 branch.
    ''' </summary>
    Private Sub lb4b_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb4b.Click
        If lbTel1.Text = "14" Then
            lbTel1.Text = "15"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "14" Then
            lbTel3.Text = "15"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "14" Then
            lbTel5.Text = "15"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "14" Then
            lbTel7.Text = "15"
            goed2.Visible = True
            goedx.Visible = True
        Else
            fout1.Visible = True
            foutx.Visible = True

        End If
    End Sub
    ''' <summary>
    ''' lb5b answers "9" and lb6b answers "8". A counter at "8" therefore needs lb6b and then lb5b,
    ''' ending at "10".
    ''' </summary>
    Private Sub lb5b_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb5b.Click
        If lbTel1.Text = "9" Then
            lbTel1.Text = "10"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "9" Then
            lbTel3.Text = "10"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "9" Then
            lbTel5.Text = "10"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "9" Then
            lbTel7.Text = "10"
            goed1.Visible = True
            goedx.Visible = True
        Else
            fout1.Visible = True
            foutx.Visible = True

        End If
    End Sub
    ''' <summary>
    ''' lb6b shows goed2 for "8". A click with no odd counter at "8" leaves all four counters
    ''' unchanged and shows fout1 with foutx.
    ''' </summary>
    Private Sub lb6b_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb6b.Click
        If lbTel1.Text = "8" Then
            lbTel1.Text = "9"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "8" Then
            lbTel3.Text = "9"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "8" Then
            lbTel5.Text = "9"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "8" Then
            lbTel7.Text = "9"
            goed2.Visible = True
            goedx.Visible = True
        Else
            fout1.Visible = True
            foutx.Visible = True

        End If
    End Sub
End Class
