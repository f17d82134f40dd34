' Runs a sequence of click-the-right-label steps on a Windows Forms form, with all progress kept
' in the text of counter labels (lbTel1 through lbTel7). Each click handler compares those
' counters against fixed values. On a match it advances that counter, may write a digit into a
' display label, and shows a 'goed' label plus goedx. With no match it shows 'fout' labels plus
' foutx. Timer3000_Tick reads lbTel1 and lbTel5 to put the next prompt into one of lb1a..lb10a,
' relabels lb1..lb16 at step "11-", and hides one pending goed label with a raad label. Because
' state lives in label text, every test is an exact string match, so any value a handler writes
' must equal a literal that some other branch tests.
Partial Public Class TplusT
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Advances the on-screen prompt after a click has moved a counter. It clears the prompt slots
    ''' at the "11-" and "22" stages, then writes the prompt for the current lbTel1 value, then the
    ''' one for the current lbTel5 value, and finally hides a feedback label. The lbTel5 block runs
    ''' after the lbTel1 block, so if both pick the same lbNa label, the lbTel5 text is the one left
    ''' showing.
    ''' </summary>
    Private Sub Timer3000_Tick(sender As System.Object, e As System.EventArgs) Handles Timer3000.Tick

        ' Disabling first makes each tick one-shot: the timer does not fire again until Enabled is
        ' set back to True, so the prompt is not rewritten over and over.
        Timer3000.Enabled = False
        ' Uses Or, so all four comparisons are evaluated and any one match is enough. These two
        ' values mark a stage boundary, where the thirty small labels are hidden and the ten
        ' prompt slots are wiped before the new stage's first prompt is written below.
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
            ' Clearing matters because each branch below writes only one lbNa label; without this,
            ' prompts from the previous stage would stay on screen beside the new one.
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
        ' Exactly one lbNa label is written per counter value. Worked example: lbTel1 reads "2",
        ' so lb2a becomes "60 + 30"; clicking lb9 then moves lbTel1 to "3", and the next tick
        ' writes "90 + 10" into lb3a. Values without a branch here, such as "1", "11" or "21",
        ' leave the prompts as they were.
        If lbTel1.Text = "2" Then

            lb2a.Text = "60 + 30"

        ElseIf lbTel1.Text = "3" Then

            lb3a.Text = "90 + 10"


        ElseIf lbTel1.Text = "4" Then

            lb4a.Text = "50 + 30"

        ElseIf lbTel1.Text = "5" Then

            lb5a.Text = "60 + 40"


        ElseIf lbTel1.Text = "6" Then

            lb6a.Text = "70 + 20"

        ElseIf lbTel1.Text = "7" Then

            lb7a.Text = "50 + 40"

        ElseIf lbTel1.Text = "8" Then

            lb8a.Text = "50 + 20"

        ElseIf lbTel1.Text = "9" Then

            lb9a.Text = "70 + 30"

        ElseIf lbTel1.Text = "10" Then

            lb10a.Text = "50 + 50"


        ElseIf lbTel1.Text = "11-" Then
            ' At "11-" the sixteen clickable labels get new texts, one sum each, and lb1a gets the
            ' first prompt of the new set. Only this branch and its lbTel5 twin relabel lb1..lb16.
            lb1.Text = "1 + 2"
            lb2.Text = "1 + 9"
            lb3.Text = "2 + 3"
            lb4.Text = "2 + 4"
            lb5.Text = "2 + 5"
            lb6.Text = "2 + 6"
            lb7.Text = "2 + 7"
            lb8.Text = "2 + 8"
            lb9.Text = "3 + 4"
            lb10.Text = "3 + 5"
            lb11.Text = "3 + 6"
            lb12.Text = "3 + 7"
            lb13.Text = "4 + 2"
            lb14.Text = "4 + 3"
            lb15.Text = "4 + 5"
            lb16.Text = "4 + 6"
            lb1a.Text = "10 + 20"

        ElseIf lbTel1.Text = "12" Then

            lb2a.Text = "20 + 30"

        ElseIf lbTel1.Text = "13" Then

            lb3a.Text = "20 + 70"

        ElseIf lbTel1.Text = "14" Then

            lb4a.Text = "40 + 30"

        ElseIf lbTel1.Text = "15" Then

            lb5a.Text = "20 + 50"

        ElseIf lbTel1.Text = "16" Then

            lb6a.Text = "30 + 60"

        ElseIf lbTel1.Text = "17" Then

            lb7a.Text = "10 + 90"

        ElseIf lbTel1.Text = "18" Then

            lb8a.Text = "20 + 40"
        ElseIf lbTel1.Text = "19" Then

            lb9a.Text = "40 + 50"

        ElseIf lbTel1.Text = "20" Then

            lb10a.Text = "20 + 80"


        End If


        ' Same scheme for the second counter, with its own prompt texts. It is a separate If
        ' chain, so when lbTel1 and lbTel5 both hold matching values, both prompts are written in
        ' the same tick.
        If lbTel5.Text = "2" Then

            lb2a.Text = "30 + 40"

        ElseIf lbTel5.Text = "3" Then

            lb3a.Text = "24 + 50"


        ElseIf lbTel5.Text = "4" Then

            lb4a.Text = "69 + 30"

        ElseIf lbTel5.Text = "5" Then

            lb5a.Text = "40 + 48"


        ElseIf lbTel5.Text = "6" Then

            lb6a.Text = "70 + 22"

        ElseIf lbTel5.Text = "7" Then

            lb7a.Text = "50 + 50"

        ElseIf lbTel5.Text = "8" Then

            lb8a.Text = "60 + 30"

        ElseIf lbTel5.Text = "9" Then

            lb9a.Text = "32 + 50"

        ElseIf lbTel5.Text = "10" Then

            lb10a.Text = "20 + 57"

        ElseIf lbTel5.Text = "11-" Then
            ' For lbTel5 the sixteen labels become plain numbers rather than sums. lb14_Click
            ' accepts a click on lb14 at this stage and moves lbTel5 to "12".
            lb1.Text = "56"
            lb2.Text = "58"
            lb3.Text = "67"
            lb4.Text = "72"
            lb5.Text = "75"
            lb6.Text = "84"
            lb7.Text = "89"
            lb8.Text = "99"
            lb9.Text = "30"
            lb10.Text = "40"
            lb11.Text = "50"
            lb12.Text = "60"
            lb13.Text = "70"
            lb14.Text = "80"
            lb15.Text = "90"
            lb16.Text = "100"
            lb1a.Text = "30 + 50"

        ElseIf lbTel5.Text = "12" Then

            lb2a.Text = "50 + 34"

        ElseIf lbTel5.Text = "13" Then

            lb3a.Text = "28 + 30"


        ElseIf lbTel5.Text = "14" Then

            lb4a.Text = "20 + 70"

        ElseIf lbTel5.Text = "15" Then

            lb5a.Text = "30 + 59"

        ElseIf lbTel5.Text = "16" Then

            lb6a.Text = "35 + 40"

        ElseIf lbTel5.Text = "17" Then

            lb7a.Text = "49 + 50"

        ElseIf lbTel5.Text = "18" Then

            lb8a.Text = "40 + 30"
        ElseIf lbTel5.Text = "19" Then

            lb9a.Text = "27 + 40"

        ElseIf lbTel5.Text = "20" Then

            lb10a.Text = "40 + 60"


        End If


        ' Hides only the first visible goed label in the order goed1, goed2, goed3c, goed3,
        ' together with a raad label. If several are visible, the others stay until a later tick.
        ' goedx and the fout labels are not touched here.
        If goed1.Visible = True Then
            goed1.Visible = False
            raad1.Visible = False
        ElseIf goed2.Visible = True Then
            goed2.Visible = False
            raad2.Visible = False
        ElseIf goed3c.Visible = True Then
            goed3c.Visible = False
            raad2.Visible = False
        ElseIf goed3.Visible = True Then
            goed3.Visible = False
            raad3.Visible = False
        End If



    End Sub


    ''' <summary>
    ''' The click handlers for lb1..lb16 share one pattern. Each tests the counters in a fixed order
    ''' and advances the first one holding an accepted value, showing a goed label plus goedx;
    ''' otherwise it shows the fout labels. lb1 is accepted only at lbTel1 "11-", which it moves to
    ''' "12".
    ''' </summary>
    Private Sub lb1_Click(sender As System.Object, e As System.EventArgs) Handles lb1.Click
        If lbTel1.Text = "11-" Then
            lbTel1.Text = "12"
            goed1.Visible = True
            goedx.Visible = True
        Else
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' lbTel1 is tested before lbTel5, so while lbTel1 is "1" or "17", the lbTel5 branch is not
    ''' reached even if lbTel5 is "13".
    ''' </summary>
    Private Sub lb2_Click(sender As System.Object, e As System.EventArgs) Handles lb2.Click
        If lbTel1.Text = "1" Then
            lbTel1.Text = "2"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "17" Then
            lbTel1.Text = "18"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "13" Then
            lbTel5.Text = "14"
            goed1.Visible = True
            goedx.Visible = True

        Else
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' lb3 advances lbTel1 from "8" or "12" and lbTel5 from "1" or "19". The goed label it shows
    ''' (goed2 for lbTel1, goed1 for lbTel5) decides which raad label the next tick hides.
    ''' </summary>
    Private Sub lb3_Click(sender As System.Object, e As System.EventArgs) Handles lb3.Click
        If lbTel1.Text = "8" Then
            lbTel1.Text = "9"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "12" Then
            lbTel1.Text = "13"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "1" Then
            lbTel5.Text = "2"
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
    ''' Only lbTel1 is checked here, so a click on lb4 never advances lbTel5.
    ''' </summary>
    Private Sub lb4_Click(sender As System.Object, e As System.EventArgs) Handles lb4.Click
        If lbTel1.Text = "4" Then
            lbTel1.Text = "5"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "18" Then
            lbTel1.Text = "19"
            goed2.Visible = True
            goedx.Visible = True
        Else
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Four accepted values across both counters, each moving its counter up by one step. For
    ''' example, lbTel5 "16" becomes "17", which the next tick turns into the lb7a prompt "49 + 50".
    ''' </summary>
    Private Sub lb5_Click(sender As System.Object, e As System.EventArgs) Handles lb5.Click
        If lbTel1.Text = "7" Then
            lbTel1.Text = "8"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel1.Text = "15" Then
            lbTel1.Text = "16"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "2" Then
            lbTel5.Text = "3"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "16" Then
            lbTel5.Text = "17"
            goed2.Visible = True
            goedx.Visible = True
        Else
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Moves lbTel1 from "10" to "11" and shows goed3. The tick handler has no branch for "11", so
    ''' no new prompt is written for it.
    ''' </summary>
    Private Sub lb6_Click(sender As System.Object, e As System.EventArgs) Handles lb6.Click
        If lbTel1.Text = "10" Then
            lbTel1.Text = "11"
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
    ''' Accepted at lbTel1 "13" and at lbTel5 "8" or "15". lb9_Click also accepts lbTel5 "8", so a
    ''' click on either label advances that step.
    ''' </summary>
    Private Sub lb7_Click(sender As System.Object, e As System.EventArgs) Handles lb7.Click
        If lbTel1.Text = "13" Then
            lbTel1.Text = "14"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "8" Then
            lbTel5.Text = "9"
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

    ''' <summary>
    ''' lbTel1 "20" moves to "21" with goed3. As with "11", the tick handler has no "21" branch, so
    ''' no further lbTel1 prompt is written after it.
    ''' </summary>
    Private Sub lb8_Click(sender As System.Object, e As System.EventArgs) Handles lb8.Click
        If lbTel1.Text = "20" Then
            lbTel1.Text = "21"
            goed3.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "7" Then
            lbTel5.Text = "8"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "17" Then
            lbTel5.Text = "18"
            goed1.Visible = True
            goedx.Visible = True
        Else
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' lb9 answers lbTel1 "2", whose prompt is "60 + 30", and lbTel5 "8".
    ''' </summary>
    Private Sub lb9_Click(sender As System.Object, e As System.EventArgs) Handles lb9.Click
        If lbTel1.Text = "2" Then
            lbTel1.Text = "3"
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

    ''' <summary>
    ''' Single accepted state, lbTel1 "5" to "6"; every other combination, including any lbTel5
    ''' value, counts as a wrong click.
    ''' </summary>
    Private Sub lb10_Click(sender As System.Object, e As System.EventArgs) Handles lb10.Click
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
    ''' Accepted at lbTel1 "16" and lbTel5 "3"; anything else shows fout1 and foutx.
    ''' </summary>
    Private Sub lb11_Click(sender As System.Object, e As System.EventArgs) Handles lb11.Click
        If lbTel1.Text = "16" Then
            lbTel1.Text = "17"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "3" Then
            lbTel5.Text = "4"
            goed1.Visible = True
            goedx.Visible = True

        Else
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' lbTel5 "10" moves to "11" and shows goed3, the same label lbTel1 gets when it leaves "10"
    ''' and "20".
    ''' </summary>
    Private Sub lb12_Click(sender As System.Object, e As System.EventArgs) Handles lb12.Click
        If lbTel1.Text = "6" Then
            lbTel1.Text = "7"
            goed2.Visible = True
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
    ''' Three accepted states. After lbTel5 "9" becomes "10", a second click on lb13 falls into the
    ''' error branch, because "10" is not accepted here.
    ''' </summary>
    Private Sub lb13_Click(sender As System.Object, e As System.EventArgs) Handles lb13.Click
        If lbTel1.Text = "9" Then
            lbTel1.Text = "10"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "9" Then
            lbTel5.Text = "10"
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

    Private Sub lb14_Click(sender As System.Object, e As System.EventArgs) Handles lb14.Click
        If lbTel1.Text = "14" Then
            lbTel1.Text = "15"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "5" Then
            lbTel5.Text = "6"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "11-" Then
            ' This is the only branch that moves lbTel5 out of "11-": it becomes "12", and the
            ' next tick writes "50 + 34" into lb2a.
            lbTel5.Text = "12"
            goed1.Visible = True
            goedx.Visible = True

        Else
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Accepted at lbTel1 "19" and at lbTel5 "6" or "14".
    ''' </summary>
    Private Sub lb15_Click(sender As System.Object, e As System.EventArgs) Handles lb15.Click
        If lbTel1.Text = "19" Then
            lbTel1.Text = "20"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "6" Then
            lbTel5.Text = "7"
            goed2.Visible = True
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
    ''' lbTel5 "20" moves to "21" with goed3; the tick handler has no "21" branch for lbTel5 either.
    ''' </summary>
    Private Sub lb16_Click(sender As System.Object, e As System.EventArgs) Handles lb16.Click
        If lbTel1.Text = "3" Then
            lbTel1.Text = "4"
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "4" Then
            lbTel5.Text = "5"
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "20" Then
            lbTel5.Text = "21"
            goed3.Visible = True
            goedx.Visible = True

        Else
            ' The error branch here shows fout1c and fout1b rather than fout1, so the wrong-click
            ' display differs from the other fifteen label handlers.
            fout1c.Visible = True
            fout1b.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Klik1 and Klik2 serve a second set of counters: lbTel2, lbTel3, lbTel4, lbTel6 and lbTel7.
    ''' On a match they advance the counter, write the clicked digit into a display label such as
    ''' E2, T3, een1, someen1 or tien, and show a goed label with goedx. Timer3000_Tick does not
    ''' read these counters or hide the goed labels shown here.
    ''' </summary>
    Private Sub Klik1_Click(sender As System.Object, e As System.EventArgs) Handles Klik1.Click
        If lbTel2.Text = "61" Then
            lbTel2.Text = "62"
            E2.Text = "1"
            goed1b.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "65" Then
            lbTel2.Text = "66"
            T3.Text = "1"
            goed1b.Visible = True
            goedx.Visible = True


        ElseIf lbTel4.Text = "82" Then
            lbTel4.Text = "83"
            een1.Text = "1"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "86" Then
            lbTel4.Text = "91"
            someen1.Text = "1"
            goed3a.Visible = True
            goedx.Visible = True


        ElseIf lbTel6.Text = "8" Then
            lbTel6.Text = "8-"
            tien.Text = "1"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "9" Then
            lbTel6.Text = "9-"
            tien.Text = "1"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "14" Then
            lbTel6.Text = "14-"
            tien.Text = "1"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "23" Then
            lbTel6.Text = "23-"
            tien.Text = "1"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "26" Then
            lbTel6.Text = "26-"
            tien.Text = "1"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "29" Then
            lbTel6.Text = "29-"
            tien.Text = "1"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "32" Then
            lbTel6.Text = "32-"
            tien.Text = "1"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "34" Then
            lbTel6.Text = "34-"
            tien.Text = "1"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "36" Then
            lbTel6.Text = "36-"
            tien.Text = "1"
            goed1c.Visible = True
            goedx.Visible = True
        Else
            ' A wrong click shows three fout labels plus foutx at once.
            fout1a.Visible = True
            fout1b.Visible = True
            fout1c.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Counters are checked in the order lbTel2, lbTel3, lbTel4, lbTel6, lbTel7. The first one
    ''' whose value matches is advanced, and the later ones are left alone for that click.
    ''' </summary>
    Private Sub Klik2_Click(sender As System.Object, e As System.EventArgs) Handles Klik2.Click

        If lbTel2.Text = "21" Then
            lbTel2.Text = "22"
            E2.Text = "2"
            goed1b.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "25" Then
            lbTel2.Text = "26"
            T3.Text = "2"
            goed1b.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "51" Then
            lbTel2.Text = "52"
            E2.Text = "2"
            goed1b.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "55" Then
            lbTel2.Text = "56"
            T3.Text = "2"
            goed1b.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "17" Then
            lbTel2.Text = "18"
            T4.Text = "2"
            goed1b.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "77" Then
            lbTel2.Text = "78"
            T4.Text = "2"
            goed1b.Visible = True
            goedx.Visible = True


        ElseIf lbTel3.Text = "13" Then
            lbTel3.Text = "14"
            tien2.Text = "2"
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "31" Then
            lbTel3.Text = "32"
            tien1.Text = "2"
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "51" Then
            lbTel3.Text = "52"
            tien1.Text = "2"
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "63" Then
            lbTel3.Text = "64"
            tien2.Text = "2"
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "93" Then
            lbTel3.Text = "94"
            tien2.Text = "2"
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "2" Then
            lbTel4.Text = "3"
            een1.Text = "2"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "3" Then
            lbTel4.Text = "4"
            tien2.Text = "2"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "6" Then
            ' "6" jumps to "11", and "11" is itself accepted next. From "6", a further Klik2 click
            ' therefore moves on to "12" and writes tien1.
            lbTel4.Text = "11"
            someen1.Text = "2"
            goed3a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "11" Then
            lbTel4.Text = "12"
            tien1.Text = "2"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "71" Then
            lbTel4.Text = "72"
            tien1.Text = "2"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "93" Then
            lbTel4.Text = "94"
            tien2.Text = "2"
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "1" Then
            ' lbTel6 "1" gets the "-" mark like the Klik1 cases, leaving "1-", which no branch of
            ' either handler accepts.
            lbTel6.Text = "1-"
            tien.Text = "2"
            goed1c.Visible = True
            goedx.Visible = True

        ElseIf lbTel7.Text = "7-" Then
            ' lbTel7 works the other way round: a value ending in "-" is accepted and replaced by
            ' the next whole number. For example, "7-" becomes "8" and een is set to "2".
            lbTel7.Text = "8"
            een.Text = "2"
            goed2c.Visible = True
            goedx.Visible = True

        ElseIf lbTel7.Text = "9-" Then
            lbTel7.Text = "10"
            een.Text = "2"
            goed2c.Visible = True
            goedx.Visible = True

        ElseIf lbTel7.Text = "15-" Then
            lbTel7.Text = "16"
            een.Text = "2"
            goed2c.Visible = True
            goedx.Visible = True

        ElseIf lbTel7.Text = "26-" Then
            lbTel7.Text = "27"
            een.Text = "2"
            goed2c.Visible = True
            goedx.Visible = True

        ElseIf lbTel7.Text = "34-" Then
            lbTel7.Text = "35"
            een.Text = "2"
            goed2c.Visible = True
            goedx.Visible = True
        Else
            ' Reached only when no counter holds an accepted value; no counter changes on this
            ' path.
            fout1a.Visible = True
            fout1b.Visible = True
            fout1c.Visible = True
            foutx.Visible = True
        End If
    End Sub
End Class
