' Checks presses of digit buttons 2 to 7 against a stepwise sum exercise whose progress is kept as
' text in four counter labels: lbTel1, lbTel2, lbTel3 and lbTel7. Each handler reads the counters
' in the same order, and the counter's current value picks which answer label receives the digit
' and which tick picture appears. It then writes the next value, so a later click, on the same
' button or another, is checked against the next step. The six handlers share these counters, so a
' value one handler writes is the value another handler tests next, and all of them must keep the
' same numbering. A digit that fits no waiting step leaves every counter unchanged and shows the
' cross markers.
Partial Public Class TEplusEisT
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Tick picture shown with each accepted lbTel7 step. The lbTel1 and lbTel2 steps use goed1a
    ''' and goed2a, and the lbTel3 steps use goed1b, goed2b and goed3b.
    ''' </summary>
    Friend WithEvents goed1c As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Receives the digit of each accepted lbTel7 step. Each of those steps writes this same label,
    ''' so a new lbTel7 answer replaces the previous digit rather than filling another place.
    ''' </summary>
    Friend WithEvents tien As System.Windows.Forms.Label

    ''' <summary>
    ''' Every digit button follows one plan. The first branch whose counter holds a step expecting
    ''' this digit advances that counter, writes the digit into its place label and shows a tick. If
    ''' no branch matches, crosses appear. Counters are tested in the fixed order lbTel1, lbTel2,
    ''' lbTel3, lbTel7. A counter not in use must therefore hold a value no branch matches, or it
    ''' would take the click away from the counters tested after it.
    ''' </summary>
    Private Sub Klik2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik2.Click
        ' Within a ten, lbTel1 runs x1, x2, x3 and fills een1, een2 and een4 in that order,
        ' ticking goed1a, goed2a and goed1a. "31" is the een1 step of the 30s. goedx appears with
        ' each accepted digit whichever row is active.
        If lbTel1.Text = "31" Then
            lbTel1.Text = "32" : een1.Text = "2" : goed1a.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "31" Then
            ' Within a ten, lbTel2 runs x1 tien1, x2 een1, x3 een2 and x4 somtien1, ticking
            ' goed1a, goed2a, goed1a and goed2a. Here "31" and "32" both want 2, so two presses of
            ' 2 in a row move lbTel2 from "31" to "33".
            lbTel2.Text = "32" : tien1.Text = "2" : goed1a.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "32" Then
            lbTel2.Text = "33" : een1.Text = "2" : goed2a.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "28" Then
            ' Filling E4 finishes a sum, so lbTel3 jumps from step 8 of one ten to step 1 of the
            ' next: "28" goes to "31", not "29".
            lbTel3.Text = "31" : E4.Text = "2" : goed3b.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "31" Then
            ' Within a ten, lbTel3 uses x1 for E2, x4 for somT2, x6 for E3, x7 for T4 and x8 for
            ' E4, with ticks goed1b, goed2b, goed2b, goed1b and goed3b. "31" is the E2 step of the
            ' 30s.
            lbTel3.Text = "32" : E2.Text = "2" : goed1b.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "36" Then
            ' The E3 step of the 30s wants 2. It leaves "37", the T4 step, which Klik7 accepts
            ' with 7.
            lbTel3.Text = "37" : E3.Text = "2" : goed2b.Visible = True : goedx.Visible = True
        Else
            ' This branch runs when the digit fits no waiting step. All three row crosses show
            ' whichever row is active. No counter changes, so the same step can be tried again.
            ' Markers are only ever switched on in these handlers, never hidden.
            fout1a.Visible = True : fout1b.Visible = True : fout1c.Visible = True : foutx.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' One value can sit in two counters. If lbTel1 and lbTel2 both held "53", only lbTel1 would
    ''' advance, because it is tested first.
    ''' </summary>
    Private Sub Klik3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik3.Click
        ' Order trace for lbTel1 in the 10s: 3 here at "11" fills een1, then Klik7 takes 7 at "12"
        ' for een2 and 7 again at "13" for een4, leaving "14".
        If lbTel1.Text = "11" Then
            lbTel1.Text = "12" : een1.Text = "3" : goed1a.Visible = True : goedx.Visible = True
        ElseIf lbTel1.Text = "52" Then
            ' For lbTel1 in the 50s, 7 at "51" (Klik7) fills een1, 3 at "52" fills een2 with
            ' goed2a, and 3 at "53" fills een4 and leaves "54".
            lbTel1.Text = "53" : een2.Text = "3" : goed2a.Visible = True : goedx.Visible = True
        ElseIf lbTel1.Text = "53" Then
            lbTel1.Text = "54" : een4.Text = "3" : goed1a.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "12" Then
            lbTel2.Text = "13" : een1.Text = "3" : goed2a.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "34" Then
            ' The somtien1 step is x4 of lbTel2; in the 30s it wants 3, in the 40s 4, in the 10s
            ' and 20s 7, and in the 60s and 70s 6 and 5.
            lbTel2.Text = "35" : somtien1.Text = "3" : goed2a.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "41" Then
            lbTel2.Text = "42" : tien1.Text = "3" : goed1a.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "53" Then
            lbTel2.Text = "54" : een2.Text = "3" : goed1a.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "7" Then
            ' The T4 step of the first lbTel3 ten. It leaves "8", which Klik4 fills with E4 and
            ' moves on to "11".
            lbTel3.Text = "8" : T4.Text = "3" : goed1b.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "11" Then
            lbTel3.Text = "12" : E2.Text = "3" : goed1b.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "16" Then
            lbTel3.Text = "17" : E3.Text = "3" : goed2b.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "47" Then
            ' T4 wants 3 in the 40s, 60s and 70s alike, so these three branches differ only in the
            ' counter value they test and write.
            lbTel3.Text = "48" : T4.Text = "3" : goed1b.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "67" Then
            lbTel3.Text = "68" : T4.Text = "3" : goed1b.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "77" Then
            lbTel3.Text = "78" : T4.Text = "3" : goed1b.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "78" Then
            ' Pressing 3 at "77" and again at "78" fills T4 and then E4 and lands on "81", the E2
            ' step of the next ten, which Klik6 accepts with 6.
            lbTel3.Text = "81" : E4.Text = "3" : goed3b.Visible = True : goedx.Visible = True
        ElseIf lbTel7.Text = "1" Then
            ' The "-" suffix takes this step out of every branch. Pressing a digit again for the
            ' same step then falls through to the crosses instead of rewriting tien.
            lbTel7.Text = "1-" : tien.Text = "3" : goed1c.Visible = True : goedx.Visible = True
        ElseIf lbTel7.Text = "7" Then
            lbTel7.Text = "7-" : tien.Text = "3" : goed1c.Visible = True : goedx.Visible = True
        ElseIf lbTel7.Text = "11" Then
            lbTel7.Text = "11-" : tien.Text = "3" : goed1c.Visible = True : goedx.Visible = True
        ElseIf lbTel7.Text = "18" Then
            lbTel7.Text = "18-" : tien.Text = "3" : goed1c.Visible = True : goedx.Visible = True
        ElseIf lbTel7.Text = "21" Then
            lbTel7.Text = "21-" : tien.Text = "3" : goed1c.Visible = True : goedx.Visible = True
        ElseIf lbTel7.Text = "27" Then
            lbTel7.Text = "27-" : tien.Text = "3" : goed1c.Visible = True : goedx.Visible = True
        Else
            ' A suffixed lbTel7 value such as "7-" equals none of the tested strings, so it cannot
            ' catch a click and the press ends here unless an earlier counter matched.
            fout1a.Visible = True : fout1b.Visible = True : fout1c.Visible = True : foutx.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Handles digit 4 with the same ordered tests. Example: with lbTel1 at "22", a press sets
    ''' lbTel1 to "23", writes 4 into een2 and shows goed2a; a second press at "23" writes een4 and
    ''' leaves "24".
    ''' </summary>
    Private Sub Klik4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik4.Click
        If lbTel1.Text = "61" Then
            lbTel1.Text = "62" : een1.Text = "4" : goed1a.Visible = True : goedx.Visible = True
        ElseIf lbTel1.Text = "22" Then
            lbTel1.Text = "23" : een2.Text = "4" : goed2a.Visible = True : goedx.Visible = True
        ElseIf lbTel1.Text = "23" Then
            lbTel1.Text = "24" : een4.Text = "4" : goed1a.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "23" Then
            ' lbTel2 "23" wants 4 for een2, and the following "24" wants 7 for somtien1, which
            ' Klik7 handles.
            lbTel2.Text = "24" : een2.Text = "4" : goed1a.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "44" Then
            lbTel2.Text = "45" : somtien1.Text = "4" : goed2a.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "62" Then
            lbTel2.Text = "63" : een1.Text = "4" : goed2a.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "71" Then
            lbTel2.Text = "72" : tien1.Text = "4" : goed1a.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "4" Then
            ' somT2 is the x4 step of lbTel3. It wants 4 in the 0s, 40s, 60s and 70s, 6 in the 20s
            ' and 50s, and 5 in the 80s.
            lbTel3.Text = "5" : somT2.Text = "4" : goed2b.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "8" Then
            ' "8" closes the first lbTel3 ten. E4 takes 4, goed3b appears as in each E4 branch
            ' here, and the counter skips to "11", the E2 step that Klik3 accepts with 3.
            lbTel3.Text = "11" : E4.Text = "4" : goed3b.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "44" Then
            lbTel3.Text = "45" : somT2.Text = "4" : goed2b.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "51" Then
            lbTel3.Text = "52" : E2.Text = "4" : goed1b.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "56" Then
            lbTel3.Text = "57" : E3.Text = "4" : goed2b.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "64" Then
            lbTel3.Text = "65" : somT2.Text = "4" : goed2b.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "74" Then
            lbTel3.Text = "75" : somT2.Text = "4" : goed2b.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "87" Then
            lbTel3.Text = "88" : T4.Text = "4" : goed1b.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "88" Then
            ' "88" is the last lbTel3 step shown. "100" matches no branch in these handlers, so
            ' after the final E4 a digit is accepted only if lbTel1, lbTel2 or lbTel7 holds a
            ' matching step.
            lbTel3.Text = "100" : E4.Text = "4" : goed3b.Visible = True : goedx.Visible = True
        ElseIf lbTel7.Text = "4" Then
            ' Example of the lbTel7 rule: "4" wants 4, while "3" just before it wants 7 in Klik7,
            ' so neighbouring values can ask for different digits.
            lbTel7.Text = "4-" : tien.Text = "4" : goed1c.Visible = True : goedx.Visible = True
        ElseIf lbTel7.Text = "10" Then
            lbTel7.Text = "10-" : tien.Text = "4" : goed1c.Visible = True : goedx.Visible = True
        ElseIf lbTel7.Text = "14" Then
            lbTel7.Text = "14-" : tien.Text = "4" : goed1c.Visible = True : goedx.Visible = True
        ElseIf lbTel7.Text = "24" Then
            lbTel7.Text = "24-" : tien.Text = "4" : goed1c.Visible = True : goedx.Visible = True
        ElseIf lbTel7.Text = "30" Then
            lbTel7.Text = "30-" : tien.Text = "4" : goed1c.Visible = True : goedx.Visible = True
        ElseIf lbTel7.Text = "38" Then
            lbTel7.Text = "38-" : tien.Text = "4" : goed1c.Visible = True : goedx.Visible = True
        Else
            fout1a.Visible = True : fout1b.Visible = True : fout1c.Visible = True : foutx.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Handles digit 5. lbTel1 "1", "2" and "3" all want 5, so starting from "1" three presses of 5
    ''' fill een1, een2 and een4 and leave lbTel1 at "4".
    ''' </summary>
    Private Sub Klik5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik5.Click
        If lbTel1.Text = "1" Then
            lbTel1.Text = "2" : een1.Text = "5" : goed1a.Visible = True : goedx.Visible = True
        ElseIf lbTel1.Text = "2" Then
            lbTel1.Text = "3" : een2.Text = "5" : goed2a.Visible = True : goedx.Visible = True
        ElseIf lbTel1.Text = "3" Then
            lbTel1.Text = "4" : een4.Text = "5" : goed1a.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "2" Then
            ' lbTel2 is tested after lbTel1, so while lbTel1 holds "1", "2" or "3" a press of 5 is
            ' taken by lbTel1 and never reaches this lbTel2 "2" test.
            lbTel2.Text = "3" : een1.Text = "5" : goed2a.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "3" Then
            lbTel2.Text = "4" : een2.Text = "5" : goed1a.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "61" Then
            lbTel2.Text = "62" : tien1.Text = "5" : goed1a.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "74" Then
            lbTel2.Text = "75" : somtien1.Text = "5" : goed2a.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "27" Then
            ' T4 of the 20s wants 5. The next step "28" is the E4 step that Klik2 accepts with 2.
            lbTel3.Text = "28" : T4.Text = "5" : goed1b.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "57" Then
            lbTel3.Text = "58" : T4.Text = "5" : goed1b.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "61" Then
            lbTel3.Text = "62" : E2.Text = "5" : goed1b.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "66" Then
            lbTel3.Text = "67" : E3.Text = "5" : goed2b.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "68" Then
            ' E4 of the 60s wants 5 and jumps to "71", whose E2 step Klik7 accepts with 7.
            lbTel3.Text = "71" : E4.Text = "5" : goed3b.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "84" Then
            ' somT2 of the 80s wants 5, unlike the other tens, where it wants 4 or 6.
            lbTel3.Text = "85" : somT2.Text = "5" : goed2b.Visible = True : goedx.Visible = True
        ElseIf lbTel7.Text = "2" Then
            lbTel7.Text = "2-" : tien.Text = "5" : goed1c.Visible = True : goedx.Visible = True
        ElseIf lbTel7.Text = "9" Then
            lbTel7.Text = "9-" : tien.Text = "5" : goed1c.Visible = True : goedx.Visible = True
        ElseIf lbTel7.Text = "12" Then
            lbTel7.Text = "12-" : tien.Text = "5" : goed1c.Visible = True : goedx.Visible = True
        ElseIf lbTel7.Text = "23" Then
            lbTel7.Text = "23-" : tien.Text = "5" : goed1c.Visible = True : goedx.Visible = True
        ElseIf lbTel7.Text = "28" Then
            lbTel7.Text = "28-" : tien.Text = "5" : goed1c.Visible = True : goedx.Visible = True
        ElseIf lbTel7.Text = "32" Then
            lbTel7.Text = "32-" : tien.Text = "5" : goed1c.Visible = True : goedx.Visible = True
        Else
            fout1a.Visible = True : fout1b.Visible = True : fout1c.Visible = True : foutx.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Handles digit 6. lbTel2 "21" and "22" both want 6, so two presses from "21" fill tien1 and
    ''' then een1. "11" also wants 6 for tien1, but its next step "12" wants 3 in Klik3.
    ''' </summary>
    Private Sub Klik6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik6.Click
        If lbTel1.Text = "21" Then
            lbTel1.Text = "22" : een1.Text = "6" : goed1a.Visible = True : goedx.Visible = True
        ElseIf lbTel1.Text = "62" Then
            lbTel1.Text = "63" : een2.Text = "6" : goed2a.Visible = True : goedx.Visible = True
        ElseIf lbTel1.Text = "63" Then
            lbTel1.Text = "64" : een4.Text = "6" : goed1a.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "11" Then
            lbTel2.Text = "12" : tien1.Text = "6" : goed1a.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "21" Then
            lbTel2.Text = "22" : tien1.Text = "6" : goed1a.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "22" Then
            lbTel2.Text = "23" : een1.Text = "6" : goed2a.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "63" Then
            lbTel2.Text = "64" : een2.Text = "6" : goed1a.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "64" Then
            ' somtien1 of the 60s wants 6, after een2 at "63" also took 6, so two presses of 6
            ' take lbTel2 from "63" to "65".
            lbTel2.Text = "65" : somtien1.Text = "6" : goed2a.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "1" Then
            ' "1" is the lowest lbTel3 value tested. It fills E2 with 6 and shows goed1b.
            lbTel3.Text = "2" : E2.Text = "6" : goed1b.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "6" Then
            lbTel3.Text = "7" : E3.Text = "6" : goed2b.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "24" Then
            lbTel3.Text = "25" : somT2.Text = "6" : goed2b.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "54" Then
            lbTel3.Text = "55" : somT2.Text = "6" : goed2b.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "58" Then
            ' E4 of the 50s wants 6 and moves to "61", the E2 step that Klik5 accepts with 5.
            lbTel3.Text = "61" : E4.Text = "6" : goed3b.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "81" Then
            lbTel3.Text = "82" : E2.Text = "6" : goed1b.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "86" Then
            lbTel3.Text = "87" : E3.Text = "6" : goed2b.Visible = True : goedx.Visible = True
        ElseIf lbTel7.Text = "5" Then
            ' lbTel7 "5" wants 6, as do "8", "13", "22", "29" and "36". Each writes 6 into tien
            ' and shows goed1c.
            lbTel7.Text = "5-" : tien.Text = "6" : goed1c.Visible = True : goedx.Visible = True
        ElseIf lbTel7.Text = "8" Then
            lbTel7.Text = "8-" : tien.Text = "6" : goed1c.Visible = True : goedx.Visible = True
        ElseIf lbTel7.Text = "13" Then
            lbTel7.Text = "13-" : tien.Text = "6" : goed1c.Visible = True : goedx.Visible = True
        ElseIf lbTel7.Text = "22" Then
            lbTel7.Text = "22-" : tien.Text = "6" : goed1c.Visible = True : goedx.Visible = True
        ElseIf lbTel7.Text = "29" Then
            lbTel7.Text = "29-" : tien.Text = "6" : goed1c.Visible = True : goedx.Visible = True
        ElseIf lbTel7.Text = "36" Then
            lbTel7.Text = "36-" : tien.Text = "6" : goed1c.Visible = True : goedx.Visible = True
        Else
            fout1a.Visible = True : fout1b.Visible = True : fout1c.Visible = True : foutx.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Worked example: with lbTel2 at "13", pressing 7 sets lbTel2 to "14", een2 to "7" and shows
    ''' goed1a. Pressing 7 again moves lbTel2 to "15", sets somtien1 to "7" and shows goed2a.
    ''' </summary>
    Private Sub Klik7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik7.Click
        If lbTel1.Text = "12" Then
            lbTel1.Text = "13" : een2.Text = "7" : goed2a.Visible = True : goedx.Visible = True
        ElseIf lbTel1.Text = "13" Then
            lbTel1.Text = "14" : een4.Text = "7" : goed1a.Visible = True : goedx.Visible = True
        ElseIf lbTel1.Text = "51" Then
            ' For lbTel1 in the 50s the een1 step wants 7, and "52" then waits for 3 in Klik3.
            lbTel1.Text = "52" : een1.Text = "7" : goed1a.Visible = True : goedx.Visible = True
        ElseIf lbTel1.Text = "12" Then
            lbTel1.Text = "13" : een2.Text = "7" : goed2a.Visible = True : goedx.Visible = True
        ElseIf lbTel1.Text = "13" Then
            lbTel1.Text = "14" : een4.Text = "7" : goed1a.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "1" Then
            ' "1" is the lowest lbTel2 value tested. tien1 gets 7, and "2" then waits for 5 in
            ' Klik5 to fill een1.
            lbTel2.Text = "2" : tien1.Text = "7" : goed1a.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "13" Then
            lbTel2.Text = "14" : een2.Text = "7" : goed1a.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "14" Then
            lbTel2.Text = "15" : somtien1.Text = "7" : goed2a.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "24" Then
            lbTel2.Text = "25" : somtien1.Text = "7" : goed2a.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "52" Then
            ' een1 of lbTel2 in the 50s wants 7, and "53" then waits for 3 in Klik3 to fill een2.
            lbTel2.Text = "53" : een1.Text = "7" : goed2a.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "81" Then
            ' tien1 of the 80s wants 7. "81" is the highest lbTel2 value tested by these six
            ' handlers.
            lbTel2.Text = "82" : tien1.Text = "7" : goed1a.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "18" Then
            ' "18" to "21" is the same end-of-sum jump: E4 closes sum 1 and sum 2 starts at its
            ' step 1.
            lbTel3.Text = "21" : E4.Text = "7" : goed3b.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "37" Then
            lbTel3.Text = "38" : T4.Text = "7" : goed1b.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "71" Then
            ' E2 of the 70s wants 7, and E3 at "76" below wants 7 as well, so the E2 and E3 places
            ' of that ten both receive 7.
            lbTel3.Text = "72" : E2.Text = "7" : goed1b.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "76" Then
            lbTel3.Text = "77" : E3.Text = "7" : goed2b.Visible = True : goedx.Visible = True
        ElseIf lbTel7.Text = "3" Then
            ' lbTel7 steps are not consecutive per digit. The value says which step is waiting,
            ' and the digit button decides whether it fits: "3" wants 7, "4" wants 4.
            lbTel7.Text = "3-" : tien.Text = "7" : goed1c.Visible = True : goedx.Visible = True
        ElseIf lbTel7.Text = "15" Then
            lbTel7.Text = "15-" : tien.Text = "7" : goed1c.Visible = True : goedx.Visible = True
        ElseIf lbTel7.Text = "19" Then
            lbTel7.Text = "19-" : tien.Text = "7" : goed1c.Visible = True : goedx.Visible = True
        ElseIf lbTel7.Text = "25" Then
            lbTel7.Text = "25-" : tien.Text = "7" : goed1c.Visible = True : goedx.Visible = True
        ElseIf lbTel7.Text = "34" Then
            lbTel7.Text = "34-" : tien.Text = "7" : goed1c.Visible = True : goedx.Visible = True
        ElseIf lbTel7.Text = "39" Then
            lbTel7.Text = "39-" : tien.Text = "7" : goed1c.Visible = True : goedx.Visible = True
        ElseIf lbTel7.Text = "40" Then
            ' "40" is the highest lbTel7 value tested by these handlers. "39" and "40" both want
            ' 7, but each holds its own step.
            lbTel7.Text = "40-" : tien.Text = "7" : goed1c.Visible = True : goedx.Visible = True
        Else
            ' Reached when no counter holds a step that wants 7, including when every counter in
            ' use has already moved past its 7 steps.
            fout1a.Visible = True : fout1b.Visible = True : fout1c.Visible = True : foutx.Visible = True
        End If
    End Sub
End Class
