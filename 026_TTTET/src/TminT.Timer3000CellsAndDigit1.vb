' Runs a click-the-right-cell drill on the form, with the step counters kept as label text: lbTel1
' drives the GMSP sequence and lbTel5 drives the Kmeans sequence, both counting from "1" to "20".
' Each cell label lb1–lb16 has a Click handler that checks whether it is the expected cell for the
' current step; if so, it advances the counter, shows one of goed1/goed2/goed3 plus goedx, and
' otherwise shows the fout labels. Timer3000 is a one-shot: its Tick turns itself off, writes the
' prompt for the new step into one of lb1a–lb10a, and hides the check mark that the last correct
' click showed. When a counter reaches "11-" or "22", the Tick also clears the whole prompt grid,
' and at "11-" it reloads the texts of lb1–lb16. Klik1_Click works the same way for the digit-1
' button, but uses counters lbTel3, lbTel4, lbTel6 and lbTel7 and its own mark labels.
Partial Public Class TminT
    Inherits Form

    ''' <summary>
    ''' Reads lbTel1 and lbTel5 after a click has advanced one of them and sets up the screen for
    ''' that step. The comparisons are exact string matches, so "11" and "11-" are different states,
    ''' and a value with no branch (for example "1" or "21") changes no text here. The check-mark
    ''' cleanup at the end runs whatever the counters hold.
    ''' </summary>
    Private Sub Timer3000_Tick(sender As Object, e As EventArgs) Handles Timer3000.Tick
        ' Switching the timer off first makes each Tick a single delayed step. Without this, the
        ' prompt writes and mark hiding would repeat on every interval.
        Timer3000.Enabled = False
        ' "11-" starts the second half of a sequence and "22" lies past its end. In both cases
        ' every lbNa1–lbNa3 label is hidden and every prompt label is emptied, so nothing from the
        ' earlier half stays on screen. Both counters are tested, so either sequence can trigger
        ' the reset.
        If lbTel1.Text = "11-" Or lbTel1.Text = "22" Or lbTel5.Text = "11-" Or lbTel5.Text = "22" Then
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
            ' These are cleared before the branches below run, so at "11-" the lb1a text written
            ' further down survives the reset, while at "22" no branch matches and the grid stays
            ' empty.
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
        'GMSP
        If lbTel1.Text = "2" Then ' Volgende Tel1
            ' Only the prompt label for the current step is written, and earlier rows keep their
            ' text. For example, after lb6 moves lbTel1 from "1" to "2", this tick puts "50 - 30"
            ' into lb2a and leaves the other rows as they were.
            lb2a.Text = "50 - 30"
        ElseIf lbTel1.Text = "3" Then
            lb3a.Text = "30 - 20"
        ElseIf lbTel1.Text = "4" Then
            lb4a.Text = "60 - 40"
        ElseIf lbTel1.Text = "5" Then
            lb5a.Text = "70 - 50"
        ElseIf lbTel1.Text = "6" Then
            lb6a.Text = "60 - 30"
        ElseIf lbTel1.Text = "7" Then
            lb7a.Text = "70 - 10"
        ElseIf lbTel1.Text = "8" Then
            lb8a.Text = "50 - 20"
        ElseIf lbTel1.Text = "9" Then
            lb9a.Text = "70 - 20"
        ElseIf lbTel1.Text = "10" Then
            ' Some texts in this chain carry leading spaces, such as "  40 - 20". Comparisons
            ' elsewhere do not read these labels, so the spaces only affect how the text appears.
            lb10a.Text = "  40 - 20"
        ElseIf lbTel1.Text = "11-" Then
            ' The lb1–lb16 texts are rewritten only at "11-", so the cells change their captions
            ' once, midway through the GMSP sequence. The Click handlers decide correctness only
            ' from the counter value and never read these captions.
            lb1.Text = "8 - 3"
            lb2.Text = "8 - 4"
            lb3.Text = "8 - 5"
            lb4.Text = "8 - 6"
            lb5.Text = "8 - 7"
            lb6.Text = "9 - 2"
            lb7.Text = "9 - 3"
            lb8.Text = "9 - 4"
            lb9.Text = "9 - 5"
            lb10.Text = "9 - 6"
            lb11.Text = "9 - 7"
            lb12.Text = "10 - 3"
            lb13.Text = "10 - 4"
            lb14.Text = "10 - 5"
            lb15.Text = "10 - 6"
            lb16.Text = "10 - 7"
            ' Row 1 is reused for step "11-". It was emptied by the reset above just before this
            ' write, and rows 2–10 then fill again for steps "12"–"20".
            lb1a.Text = "90 - 50"
        ElseIf lbTel1.Text = "12" Then
            lb2a.Text = "  80 - 30"
        ElseIf lbTel1.Text = "13" Then
            lb3a.Text = "100 - 70"
        ElseIf lbTel1.Text = "14" Then
            lb4a.Text = "  90 - 70"
        ElseIf lbTel1.Text = "15" Then
            lb5a.Text = "100 - 50"
        ElseIf lbTel1.Text = "16" Then
            lb6a.Text = "  80 - 40"
        ElseIf lbTel1.Text = "17" Then
            lb7a.Text = "90 - 30"
        ElseIf lbTel1.Text = "18" Then
            lb8a.Text = "  90 - 60"
        ElseIf lbTel1.Text = "19" Then
            lb9a.Text = "100 - 30"
        ElseIf lbTel1.Text = "20" Then
            lb10a.Text = "  90 - 20"
        End If
        'Kmeans
        If lbTel5.Text = "2" Then
            ' This chain runs after the lbTel1 chain and does not depend on it. If both counters
            ' matched a branch, both writes would happen, and where they share a label (lb2a at
            ' "2" in each) the Kmeans text is written last and stays.
            lb2a.Text = "50 - 30"
        ElseIf lbTel5.Text = "3" Then
            lb3a.Text = "57 - 30"
        ElseIf lbTel5.Text = "4" Then
            lb4a.Text = "75 - 30"
        ElseIf lbTel5.Text = "5" Then
            lb5a.Text = "80 - 50"
        ElseIf lbTel5.Text = "6" Then
            lb6a.Text = "48 - 20"
        ElseIf lbTel5.Text = "7" Then
            lb7a.Text = "60 - 50"
        ElseIf lbTel5.Text = "8" Then
            lb8a.Text = "84 - 40"
        ElseIf lbTel5.Text = "9" Then
            lb9a.Text = "70 - 20"
        ElseIf lbTel5.Text = "10" Then
            lb10a.Text = "80 - 40"
        ElseIf lbTel5.Text = "11-" Then
            ' At Kmeans "11-" the cells get plain numbers instead of the "a - b" pairs that the
            ' GMSP branch uses. lb1a is set after the reset, just as in the GMSP chain.
            lb1.Text = "10"
            lb2.Text = "20"
            lb3.Text = "30"
            lb4.Text = "40"
            lb5.Text = "50"
            lb6.Text = "60"
            lb7.Text = "70"
            lb8.Text = "80"
            lb9.Text = "23"
            lb10.Text = "25"
            lb11.Text = "28"
            lb12.Text = "36"
            lb13.Text = "37"
            lb14.Text = "39"
            lb15.Text = "63"
            lb16.Text = "66"
            lb1a.Text = "70 - 50"
        ElseIf lbTel5.Text = "12" Then
            lb2a.Text = "69 - 30"
        ElseIf lbTel5.Text = "13" Then
            lb3a.Text = "96 - 30"
        ElseIf lbTel5.Text = "14" Then
            lb4a.Text = "96 - 60"
        ElseIf lbTel5.Text = "15" Then
            lb5a.Text = "90 - 40"
        ElseIf lbTel5.Text = "16" Then
            lb6a.Text = "87 - 50"
        ElseIf lbTel5.Text = "17" Then
            lb7a.Text = "90 - 50"
        ElseIf lbTel5.Text = "18" Then
            lb8a.Text = "78 - 50"
        ElseIf lbTel5.Text = "19" Then
            lb9a.Text = "63 - 40"
        ElseIf lbTel5.Text = "20" Then
            lb10a.Text = "90 - 60"
        End If
        ' Verwijder Vinkje
        If goed1.Visible = True Then
            goed1.Visible = False
            raad1.Visible = False
        Else
            If goed2.Visible = True Then
                goed2.Visible = False
                raad2.Visible = False
            Else
                ' goed3c is hidden together with raad2, not a raad3c label, so raad2 is hidden in
                ' both this case and the goed2 case.
                If goed3c.Visible = True Then
                    goed3c.Visible = False
                    raad2.Visible = False
                Else
                    ' goed3 is reached only when goed1, goed2 and goed3c are all hidden. The Click
                    ' handlers below show goed3 at the sequence boundaries ("10"→"11" and
                    ' "20"→"21").
                    If goed3.Visible = True Then
                        goed3.Visible = False
                        raad3.Visible = False
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Correct for GMSP steps "3" and "12", and for Kmeans step "7". lbTel1 is tested first, so
    ''' when both counters are at matching values, only the GMSP counter advances. Any other state
    ''' counts as a wrong click.
    ''' </summary>
    Private Sub lb1_Click(sender As Object, e As EventArgs) Handles lb1.Click ' GMSP
        ' A correct click advances the counter by one step and shows goed1 with goedx. The next
        ' prompt comes from the Timer3000 Tick, which reads the new counter value.
        If lbTel1.Text = "3" Then
            lbTel1.Text = "4"
            goed1.Visible = True
            goedx.Visible = True
        Else
            If lbTel1.Text = "12" Then
                lbTel1.Text = "13"
                goed2.Visible = True
                goedx.Visible = True
            Else
                If lbTel5.Text = "7" Then
                    lbTel5.Text = "8"
                    goed1.Visible = True
                    goedx.Visible = True
                Else
                    ' A wrong click leaves both counters unchanged, so the same step can be tried
                    ' again. This handler does not hide these fout labels.
                    fout1.Visible = True
                    foutx.Visible = True
                End If
            End If
            'kmeans
        End If
    End Sub

    ''' <summary>
    ''' Correct for GMSP "10" and "16", and for Kmeans "2" and "11-". The checks run in that order
    ''' and stop at the first match.
    ''' </summary>
    Private Sub lb2_Click(sender As Object, e As EventArgs) Handles lb2.Click
        If lbTel1.Text = "10" Then
            ' The value written is "11", which none of the Tick branches or Click handlers shown
            ' here match, because they look for "11-". From here the GMSP counter advances again
            ' only after it holds "11-".
            lbTel1.Text = "11"
            goed3.Visible = True
            goedx.Visible = True
        Else
            If lbTel1.Text = "16" Then
                lbTel1.Text = "17"
                goed2.Visible = True
                goedx.Visible = True
            Else
                If lbTel5.Text = "2" Then
                    lbTel5.Text = "3"
                    goed2.Visible = True
                    goedx.Visible = True
                Else
                    ' At Kmeans "11-", this cell moves the counter to "12" and shows goed1, which
                    ' is the usual mark for a step inside a half.
                    If lbTel5.Text = "11-" Then
                        lbTel5.Text = "12"
                        goed1.Visible = True
                        goedx.Visible = True
                    Else
                        fout1.Visible = True
                        foutx.Visible = True
                    End If
                End If
            End If
            'kmeans
        End If
    End Sub

    ''' <summary>
    ''' Correct for GMSP "8", and for Kmeans "5" and "20". Kmeans "20" is the last step and moves
    ''' the counter to "21", which shows goed3 instead of goed1.
    ''' </summary>
    Private Sub lb3_Click(sender As Object, e As EventArgs) Handles lb3.Click
        If lbTel1.Text = "8" Then
            lbTel1.Text = "9"
            goed2.Visible = True
            goedx.Visible = True
        Else
            If lbTel5.Text = "5" Then
                lbTel5.Text = "6"
                goed1.Visible = True
                goedx.Visible = True
            Else
                If lbTel5.Text = "20" Then
                    ' "21" has no Tick branch, so the tick that follows writes no prompt and only
                    ' hides the goed3 mark.
                    lbTel5.Text = "21"
                    goed3.Visible = True
                    goedx.Visible = True
                Else
                    fout1.Visible = True
                    foutx.Visible = True
                End If
            End If
            'kmeans
        End If
    End Sub

    ''' <summary>
    ''' Correct for GMSP "2", and for Kmeans "10" and "17".
    ''' </summary>
    Private Sub lb4_Click(sender As Object, e As EventArgs) Handles lb4.Click
        If lbTel1.Text = "2" Then
            lbTel1.Text = "3"
            goed2.Visible = True
            goedx.Visible = True
        Else
            If lbTel5.Text = "10" Then
                ' As with lb2 for GMSP, the Kmeans counter becomes "11", not "11-", and goed2 is
                ' shown here rather than goed3.
                lbTel5.Text = "11"
                goed2.Visible = True
                goedx.Visible = True
            Else
                If lbTel5.Text = "17" Then
                    lbTel5.Text = "18"
                    goed1.Visible = True
                    goedx.Visible = True
                Else
                    fout1.Visible = True
                    foutx.Visible = True
                End If
            End If
            'kmeans
        End If
    End Sub

    ''' <summary>
    ''' Only Kmeans steps are tested here ("9" and "15"). The lbTel1 value has no effect, so a GMSP
    ''' run gets a fout mark for every click on this cell.
    ''' </summary>
    Private Sub lb5_Click(sender As Object, e As EventArgs) Handles lb5.Click
        If lbTel5.Text = "9" Then
            lbTel5.Text = "10"
            goed1.Visible = True
            goedx.Visible = True
        Else
            If lbTel5.Text = "15" Then
                lbTel5.Text = "16"
                goed1.Visible = True
                goedx.Visible = True
            Else
                fout1.Visible = True
                foutx.Visible = True
            End If
            'kmeans
        End If
    End Sub

    ''' <summary>
    ''' Correct for the first step of both sequences ("1") and for GMSP "20". Because lbTel1 is
    ''' tested first, at a fresh start with both counters at "1", only the GMSP counter moves to
    ''' "2".
    ''' </summary>
    Private Sub lb6_Click(sender As Object, e As EventArgs) Handles lb6.Click
        If lbTel1.Text = "1" Then
            lbTel1.Text = "2"
            goed1.Visible = True
            goedx.Visible = True
        Else
            ' GMSP "20" is the final step. The counter moves to "21" and goed3 is shown, as at the
            ' end of the first half.
            If lbTel1.Text = "20" Then
                lbTel1.Text = "21"
                goed3.Visible = True
                goedx.Visible = True
            Else
                If lbTel5.Text = "1" Then
                    lbTel5.Text = "2"
                    goed1.Visible = True
                    goedx.Visible = True
                Else
                    fout1.Visible = True
                    foutx.Visible = True
                End If
            End If
            'kmeans
        End If
    End Sub

    ''' <summary>
    ''' Only GMSP steps "6" and "17" are accepted here. There is no Kmeans check, so any Kmeans
    ''' state falls through to the fout marks.
    ''' </summary>
    Private Sub lb7_Click(sender As Object, e As EventArgs) Handles lb7.Click
        If lbTel1.Text = "6" Then
            lbTel1.Text = "7"
            goed2.Visible = True
            goedx.Visible = True
        Else
            If lbTel1.Text = "17" Then
                lbTel1.Text = "18"
                goed1.Visible = True
                goedx.Visible = True
            Else
                fout1.Visible = True
                foutx.Visible = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Accepts a single state, GMSP "4"; every other counter value counts as wrong.
    ''' </summary>
    Private Sub lb8_Click(sender As Object, e As EventArgs) Handles lb8.Click
        If lbTel1.Text = "4" Then
            lbTel1.Text = "5"
            goed2.Visible = True
            goedx.Visible = True
        Else
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' This is the only cell that accepts the mid-sequence GMSP state "11-", moving it to "12". It
    ''' also accepts Kmeans "3" and "19".
    ''' </summary>
    Private Sub lb9_Click(sender As Object, e As EventArgs) Handles lb9.Click
        If lbTel1.Text = "11-" Then
            lbTel1.Text = "12"
            goed1.Visible = True
            goedx.Visible = True
        Else
            If lbTel5.Text = "3" Then
                lbTel5.Text = "4"
                goed1.Visible = True
                goedx.Visible = True
            Else
                If lbTel5.Text = "19" Then
                    lbTel5.Text = "20"
                    goed1.Visible = True
                    goedx.Visible = True
                Else
                    fout1.Visible = True
                    foutx.Visible = True
                End If
            End If
            'kmeans
        End If
    End Sub

    ''' <summary>
    ''' Correct for GMSP "18" and Kmeans "6".
    ''' </summary>
    Private Sub lb10_Click(sender As Object, e As EventArgs) Handles lb10.Click
        If lbTel1.Text = "18" Then
            lbTel1.Text = "19"
            goed2.Visible = True
            goedx.Visible = True
        Else
            If lbTel5.Text = "6" Then
                lbTel5.Text = "7"
                goed2.Visible = True
                goedx.Visible = True
            Else
                fout1.Visible = True
                foutx.Visible = True
            End If
            'kmeans
        End If
    End Sub

    ''' <summary>
    ''' Correct for GMSP "7" and "14", and for Kmeans "18".
    ''' </summary>
    Private Sub lb11_Click(sender As Object, e As EventArgs) Handles lb11.Click ' GMSP
        If lbTel1.Text = "7" Then
            lbTel1.Text = "8"
            goed1.Visible = True
            goedx.Visible = True
        Else
            If lbTel1.Text = "14" Then
                lbTel1.Text = "15"
                goed2.Visible = True
                goedx.Visible = True
            Else
                If lbTel5.Text = "18" Then
                    lbTel5.Text = "19"
                    goed2.Visible = True
                    goedx.Visible = True
                Else
                    fout1.Visible = True
                    foutx.Visible = True
                End If
            End If
            'kmeans
        End If
    End Sub

    ''' <summary>
    ''' Handles four states: GMSP "9" and "19", and Kmeans "8" and "14". Three of these show goed2
    ''' or goed1 according to the branch, not according to the sequence.
    ''' </summary>
    Private Sub lb12_Click(sender As Object, e As EventArgs) Handles lb12.Click ' GMSP
        If lbTel1.Text = "9" Then
            lbTel1.Text = "10"
            goed1.Visible = True
            goedx.Visible = True
        Else
            If lbTel1.Text = "19" Then
                lbTel1.Text = "20"
                goed1.Visible = True
                goedx.Visible = True
            Else
                If lbTel5.Text = "8" Then
                    lbTel5.Text = "9"
                    goed2.Visible = True
                    goedx.Visible = True
                Else
                    If lbTel5.Text = "14" Then
                        lbTel5.Text = "15"
                        goed2.Visible = True
                        goedx.Visible = True
                    Else
                        fout1.Visible = True
                        foutx.Visible = True
                    End If
                End If
            End If
            'kmeans
        End If
    End Sub

    ''' <summary>
    ''' Only Kmeans steps "4" and "16" are accepted, so clicks during a GMSP run always show fout1
    ''' and foutx.
    ''' </summary>
    Private Sub lb13_Click(sender As Object, e As EventArgs) Handles lb13.Click
        If lbTel5.Text = "4" Then
            lbTel5.Text = "5"
            goed2.Visible = True
            goedx.Visible = True
        Else
            If lbTel5.Text = "16" Then
                lbTel5.Text = "17"
                goed2.Visible = True
                goedx.Visible = True
            Else
                fout1.Visible = True
                foutx.Visible = True
            End If
            'kmeans
        End If
    End Sub

    ''' <summary>
    ''' Correct for GMSP "15" and Kmeans "12".
    ''' </summary>
    Private Sub lb14_Click(sender As Object, e As EventArgs) Handles lb14.Click ' GMSP
        If lbTel1.Text = "15" Then
            lbTel1.Text = "16"
            goed1.Visible = True
            goedx.Visible = True
        Else
            If lbTel5.Text = "12" Then
                lbTel5.Text = "13"
                goed2.Visible = True
                goedx.Visible = True
            Else
                fout1.Visible = True
                foutx.Visible = True
            End If
            'kmeans
        End If
    End Sub

    ''' <summary>
    ''' Accepts only GMSP "5".
    ''' </summary>
    Private Sub lb15_Click(sender As Object, e As EventArgs) Handles lb15.Click
        If lbTel1.Text = "5" Then
            lbTel1.Text = "6"
            goed1.Visible = True
            goedx.Visible = True
        Else
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Correct for GMSP "13" and Kmeans "13"; the GMSP test comes first.
    ''' </summary>
    Private Sub lb16_Click(sender As Object, e As EventArgs) Handles lb16.Click
        If lbTel1.Text = "13" Then
            lbTel1.Text = "14"
            goed1.Visible = True
            goedx.Visible = True
        Else
            If lbTel5.Text = "13" Then
                lbTel5.Text = "14"
                goed1.Visible = True
                goedx.Visible = True
            Else
                ' Unlike the other cells, a wrong click here shows fout1c and fout1b instead of
                ' fout1, together with the shared foutx.
                fout1c.Visible = True
                fout1b.Visible = True
                foutx.Visible = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Handles the digit-1 button. It checks counters lbTel3, lbTel4, lbTel6 and lbTel7 in that
    ''' order against fixed values, acts on the first match, and shows the fout marks when none
    ''' matches. A match advances only that counter, writes "1" into one digit label and shows the
    ''' matching goed mark with goedx. Because of the order, an lbTel3 match hides any match on a
    ''' later counter.
    ''' </summary>
    Private Sub Klik1_Click(sender As Object, e As EventArgs) Handles Klik1.Click
        ' Kijk welke tel
        If lbTel3.Text = "25" Then
            lbTel3.Text = "26"
            somtien1.Text = "1"
            goed1a.Visible = True
            goedx.Visible = True
        Else
            ' lbTel3 accepts this button only at "25" and "75", each time writing somtien1 and
            ' moving the counter on by one.
            If lbTel3.Text = "75" Then
                lbTel3.Text = "76"
                somtien1.Text = "1"
                goed1a.Visible = True
                goedx.Visible = True
            Else
                If lbTel4.Text = "25" Then
                    lbTel4.Text = "26"
                    somtien1.Text = "1"
                    goed1a.Visible = True
                    goedx.Visible = True
                Else
                    ' At lbTel4 "42", the 1 goes into een1 instead of somtien1, and goed2a is
                    ' shown instead of goed1a, so this state has a different role in that
                    ' counter's run.
                    If lbTel4.Text = "42" Then
                        lbTel4.Text = "43"
                        een1.Text = "1"
                        goed2a.Visible = True
                        goedx.Visible = True
                    Else
                        If lbTel4.Text = "46" Then
                            ' Here the counter jumps from "46" to "51" instead of "47", so the
                            ' states "47"–"50" are skipped for lbTel4 after this click.
                            lbTel4.Text = "51"
                            someen1.Text = "1"
                            goed3a.Visible = True
                            goedx.Visible = True
                        Else
                            If lbTel4.Text = "75" Then
                                lbTel4.Text = "76"
                                somtien1.Text = "1"
                                goed1a.Visible = True
                                goedx.Visible = True
                            Else
                                ' For lbTel6 and lbTel7, a correct click writes "1" into the tien
                                ' label and adds "-" to the counter, so "8" becomes "8-". The "-"
                                ' form matches none of the numeric tests here, so a second Klik1
                                ' in that state goes to the fout branch unless another counter
                                ' matches.
                                If lbTel6.Text = "1" Then
                                    lbTel6.Text = "1-"
                                    tien.Text = "1"
                                    goed1c.Visible = True
                                    goedx.Visible = True
                                Else
                                    If lbTel6.Text = "3" Then
                                        lbTel6.Text = "3-"
                                        tien.Text = "1"
                                        goed1c.Visible = True
                                        goedx.Visible = True
                                    Else
                                        If lbTel6.Text = "8" Then
                                            lbTel6.Text = "8-"
                                            tien.Text = "1"
                                            goed1c.Visible = True
                                            goedx.Visible = True
                                        Else
                                            If lbTel6.Text = "12" Then
                                                lbTel6.Text = "12-"
                                                tien.Text = "1"
                                                goed1c.Visible = True
                                                goedx.Visible = True
                                            Else
                                                If lbTel6.Text = "28" Then
                                                    lbTel6.Text = "28-"
                                                    tien.Text = "1"
                                                    goed1c.Visible = True
                                                    goedx.Visible = True
                                                Else
                                                    If lbTel6.Text = "29" Then
                                                        lbTel6.Text = "29-"
                                                        tien.Text = "1"
                                                        goed1c.Visible = True
                                                        goedx.Visible = True
                                                    Else
                                                        If lbTel6.Text = "32" Then
                                                            lbTel6.Text = "32-"
                                                            tien.Text = "1"
                                                            goed1c.Visible = True
                                                            goedx.Visible = True
                                                        Else
                                                            If lbTel6.Text = "37" Then
                                                                lbTel6.Text = "37-"
                                                                tien.Text = "1"
                                                                goed1c.Visible = True
                                                                goedx.Visible = True
                                                            Else
                                                                If lbTel6.Text = "38" Then
                                                                    lbTel6.Text = "38-"
                                                                    tien.Text = "1"
                                                                    goed1c.Visible = True
                                                                    goedx.Visible = True
                                                                Else
                                                                    If lbTel7.Text = "1" Then
                                                                        lbTel7.Text = "1-"
                                                                        tien.Text = "1"
                                                                        goed1c.Visible = True
                                                                        goedx.Visible = True
                                                                    Else
                                                                        If lbTel7.Text = "3" Then
                                                                            lbTel7.Text = "3-"
                                                                            tien.Text = "1"
                                                                            goed1c.Visible = True
                                                                            goedx.Visible = True
                                                                        Else
                                                                            If lbTel7.Text = "8" Then
                                                                                lbTel7.Text = "8-"
                                                                                tien.Text = "1"
                                                                                goed1c.Visible = True
                                                                                goedx.Visible = True
                                                                            Else
                                                                                ' For lbTel7, the "-" states "9-" and "23-" are
                                                                                ' finished by this button: it writes "1" into een
                                                                                ' and moves on to the next plain number, for example
                                                                                ' "9-" → "10". Nothing in this handler turns "9"
                                                                                ' into "9-", so that value has to be written before
                                                                                ' this button can match it.
                                                                                If lbTel7.Text = "9-" Then
                                                                                    lbTel7.Text = "10"
                                                                                    een.Text = "1"
                                                                                    goed2c.Visible = True
                                                                                    goedx.Visible = True
                                                                                Else
                                                                                    If lbTel7.Text = "12" Then
                                                                                        lbTel7.Text = "12-"
                                                                                        tien.Text = "1"
                                                                                        goed1c.Visible = True
                                                                                        goedx.Visible = True
                                                                                    Else
                                                                                        If lbTel7.Text = "23-" Then
                                                                                            lbTel7.Text = "24"
                                                                                            een.Text = "1"
                                                                                            goed2c.Visible = True
                                                                                            goedx.Visible = True
                                                                                        Else
                                                                                            If lbTel7.Text = "28" Then
                                                                                                lbTel7.Text = "28-"
                                                                                                tien.Text = "1"
                                                                                                goed1c.Visible = True
                                                                                                goedx.Visible = True
                                                                                            Else
                                                                                                If lbTel7.Text = "29" Then
                                                                                                    lbTel7.Text = "29-"
                                                                                                    tien.Text = "1"
                                                                                                    goed1c.Visible = True
                                                                                                    goedx.Visible = True
                                                                                                Else
                                                                                                    If lbTel7.Text = "32" Then
                                                                                                        lbTel7.Text = "32-"
                                                                                                        tien.Text = "1"
                                                                                                        goed1c.Visible = True
                                                                                                        goedx.Visible = True
                                                                                                    Else
                                                                                                        If lbTel7.Text = "37" Then
                                                                                                            lbTel7.Text = "37-"
                                                                                                            tien.Text = "1"
                                                                                                            goed1c.Visible = True
                                                                                                            goedx.Visible = True
                                                                                                        Else
                                                                                                            If lbTel7.Text = "38" Then
                                                                                                                lbTel7.Text = "38-"
                                                                                                                tien.Text = "1"
                                                                                                                goed1c.Visible = True
                                                                                                                goedx.Visible = True
                                                                                                            Else
                                                                                                                If lbTel7.Text = "39" Then
                                                                                                                    lbTel7.Text = "39-"
                                                                                                                    tien.Text = "1"
                                                                                                                    goed1c.Visible = True
                                                                                                                    goedx.Visible = True
                                                                                                                Else
                                                                                                                    ' No counter matched, so all three fout1 marks and
                                                                                                                    ' foutx are shown. No counter changes, so the same
                                                                                                                    ' state is still waiting for the correct button.
                                                                                                                    fout1a.Visible = True
                                                                                                                    fout1b.Visible = True
                                                                                                                    fout1c.Visible = True
                                                                                                                    foutx.Visible = True
                                                                                                                End If
                                                                                                            End If
                                                                                                        End If
                                                                                                    End If
                                                                                                End If
                                                                                            End If
                                                                                        End If
                                                                                    End If
                                                                                End If
                                                                            End If
                                                                        End If
                                                                    End If
                                                                End If
                                                            End If
                                                        End If
                                                    End If
                                                End If
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            End If
        End If
    End Sub

End Class
