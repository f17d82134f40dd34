' Scores clicks on the answer buttons Klik9 to klik12 and the sum cards lb1 to lb14, using label
' texts on the form as shared state. Klik9 and klik10 match the step labels against exact strings
' and rewrite the first matching label to its next state. On a match they show a goed picture with
' goedx; when nothing matches they show fout1a with foutx. Each sum card reads lbTel11 as the
' current target and then either shows raadx if already solved, writes its solved sum and colours,
' or shows fout1 with foutx. No handler here hides any picture.
Partial Public Class plus_tot_100_alles
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Checks the step labels in a fixed order and acts only on the first match, so one click moves
    ''' at most one label forward. Reordering the ElseIf branches changes which label moves when
    ''' several match at once. For example, with lbTel1 at "1" and lbTel3 at "1", only lbTel1
    ''' becomes "1-".
    ''' </summary>
    Private Sub Klik9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik9.Click
        ' A bare value N means this step waits for a 9. A right click turns it into "N-", sets t0
        ' to 9 and shows goed1a.
        If lbTel1.Text = "1" Then
            ' String equality covers the whole text, so this branch does not catch "15", "1-" or
            ' "1+"; each of those is a different state.
            lbTel1.Text = "1-"
            t0.Text = "9"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "15" Then
            lbTel1.Text = "15-"
            t0.Text = "9"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "19" Then
            ' lbTel2 is only reached when lbTel1 is neither "1" nor "15", so a pending lbTel1 step
            ' always wins over every lbTel2 step.
            lbTel2.Text = "19-"
            t0.Text = "9"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "3-" Then
            ' Here a half step "3-" is completed: the label moves to "4", e0 rather than t0 gets
            ' "9", and goed2a is shown instead of goed1a. In the lbTel1 to lbTel8 branches, bare
            ' values set t0 and "-" values set e0.
            lbTel2.Text = "4"
            e0.Text = "9"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "5-" Then
            lbTel2.Text = "6"
            e0.Text = "9"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "7-" Then
            lbTel2.Text = "8"
            e0.Text = "9"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "9-" Then
            lbTel2.Text = "10"
            e0.Text = "9"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "12-" Then
            lbTel2.Text = "13"
            e0.Text = "9"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "17-" Then
            lbTel2.Text = "18"
            e0.Text = "9"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "20-" Then
            lbTel2.Text = "21"
            e0.Text = "9"
            ' Unlike the other completed lbTel2 steps, which show goed2a, "20-" shows goed3a.
            goed3a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "1" Then
            lbTel3.Text = "1-"
            t0.Text = "9"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "3" Then
            lbTel3.Text = "3-"
            t0.Text = "9"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "9" Then
            lbTel3.Text = "9-"
            t0.Text = "9"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "11+" Then
            ' The trailing "+" is replaced, not kept, so the label reads "11-" and not "11+-".
            lbTel3.Text = "11-"
            t0.Text = "9"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "17" Then
            lbTel3.Text = "17-"
            t0.Text = "9"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "18" Then
            lbTel3.Text = "18-"
            t0.Text = "9"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "6-" Then
            ' lbTel3 completes only "6-" and "7-" here. "6-" becomes "7", which no lbTel3 branch
            ' accepts, so the next Klik9 click from that state is decided by lbTel4 and the later
            ' labels.
            lbTel3.Text = "7"
            e0.Text = "9"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "7-" Then
            lbTel3.Text = "8"
            e0.Text = "9"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "1" Then
            lbTel4.Text = "1-"
            t0.Text = "9"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "5" Then
            lbTel4.Text = "5-"
            t0.Text = "9"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "9" Then
            lbTel4.Text = "9-"
            t0.Text = "9"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "17" Then
            lbTel4.Text = "17-"
            t0.Text = "9"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "18" Then
            lbTel4.Text = "18-"
            t0.Text = "9"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "7-" Then
            lbTel4.Text = "8"
            e0.Text = "9"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "8-" Then
            ' Completed steps can feed bare-value branches: "8-" becomes "9", which the lbTel4 "9"
            ' branch above turns into "9-" on the next Klik9 click, if no earlier label matches
            ' first.
            lbTel4.Text = "9"
            e0.Text = "9"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "17-" Then
            ' Likewise "17" runs through four Klik9 clicks: "17" to "17-", "17-" to "18", "18" to
            ' "18-" and "18-" to "19". Each click needs lbTel1 to lbTel3 to match nothing.
            lbTel4.Text = "18"
            e0.Text = "9"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "18-" Then
            lbTel4.Text = "19"
            e0.Text = "9"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "5" Then
            lbTel5.Text = "5-"
            t0.Text = "9"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "11+" Then
            lbTel5.Text = "11-"
            t0.Text = "9"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "13" Then
            lbTel5.Text = "13-"
            t0.Text = "9"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "7" Then
            lbTel6.Text = "7-"
            t0.Text = "9"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "10" Then
            lbTel6.Text = "10-"
            t0.Text = "9"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "2" Then
            lbTel7.Text = "2-"
            t0.Text = "9"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "7" Then
            lbTel7.Text = "7-"
            t0.Text = "9"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "13" Then
            lbTel7.Text = "13-"
            t0.Text = "9"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "17" Then
            lbTel7.Text = "17-"
            t0.Text = "9"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "1" Then
            lbTel8.Text = "1-"
            t0.Text = "9"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "3" Then
            lbTel8.Text = "3-"
            t0.Text = "9"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "7" Then
            lbTel8.Text = "7-"
            t0.Text = "9"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "14" Then
            lbTel8.Text = "14-"
            t0.Text = "9"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "20" Then
            lbTel8.Text = "20-"
            t0.Text = "9"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "4" Then
            ' lbTel9 has no "-" half step. Each match adds one directly, leaves t0 and e0
            ' unchanged and shows goed3a. Because it is tested last, it only moves when lbTel1 to
            ' lbTel8 all fail to match.
            lbTel9.Text = "5"
            goed3a.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "10" Then
            ' "10" becomes "11". No branch of Klik9 or klik10 accepts a plain "11"; klik10 accepts
            ' "11+", which is a different string.
            lbTel9.Text = "11"
            goed3a.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "16" Then
            ' Consecutive values chain, so from "16" three Klik9 clicks give "17", "18" and "19".
            lbTel9.Text = "17"
            goed3a.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "17" Then
            lbTel9.Text = "18"
            goed3a.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "18" Then
            lbTel9.Text = "19"
            goed3a.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "20" Then
            lbTel9.Text = "21"
            goed3a.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "23" Then
            lbTel9.Text = "24"
            goed3a.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "29" Then
            lbTel9.Text = "30"
            goed3a.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "34" Then
            lbTel9.Text = "35"
            goed3a.Visible = True
            goedx.Visible = True
        Else
            ' No branch matches "0", the value mn_Click gives every counter but the chosen one.
            ' None matches "1+" either, the value it gives the chosen one, so a freshly reset
            ' counter cannot move here.
            fout1a.Visible = True
            foutx.Visible = True
        End If

    End Sub
    ''' <summary>
    ''' Reads only lbTel9. The other step labels are never checked here, so this button counts as
    ''' wrong unless lbTel9 holds one of these values.
    ''' </summary>
    Private Sub klik10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles klik10.Click
        ' The two buttons share lbTel9 and hand it back and forth. klik10 moves "9" to "10" and
        ' Klik9 moves "10" to "11". Likewise Klik9 moves "18" to "19", klik10 moves "19" to "20",
        ' and Klik9 moves "20" to "21".
        If lbTel9.Text = "7" Then
            lbTel9.Text = "8"
            goed3a.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "9" Then
            lbTel9.Text = "10"
            goed3a.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "11+" Then
            ' "11+" moves to "12", while Klik9 moves "10" to "11"; "11" and "11+" are different
            ' states.
            lbTel9.Text = "12"
            goed3a.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "12" Then
            ' "12" and "13" follow each other, so from "11+" three klik10 clicks give "12", "13"
            ' and "14".
            lbTel9.Text = "13"
            goed3a.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "13" Then
            lbTel9.Text = "14"
            goed3a.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "19" Then
            lbTel9.Text = "20"
            goed3a.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "26" Then
            lbTel9.Text = "27"
            goed3a.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "39" Then
            ' "39" reaches "41" over two klik10 clicks, through this branch and the next.
            lbTel9.Text = "40"
            goed3a.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "40" Then
            lbTel9.Text = "41"
            goed3a.Visible = True
            goedx.Visible = True
        Else
            ' These are the same wrong-answer pictures as in Klik9, fout1a with foutx, not the
            ' fout1 used by klik11, klik12 and the sum cards.
            fout1a.Visible = True
            foutx.Visible = True
        End If

    End Sub
    ''' <summary>
    ''' Never right in any state. Always shows the wrong pictures without reading any label.
    ''' </summary>
    Private Sub klik11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles klik11.Click
        ' Unlike Klik9 and klik10, this shows fout1 rather than fout1a and changes no label, so
        ' every step label keeps its state.
        fout1.Visible = True
        foutx.Visible = True
    End Sub
    ''' <summary>
    ''' Same as klik11: always wrong, whatever the state.
    ''' </summary>
    Private Sub klik12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles klik12.Click
        fout1.Visible = True
        foutx.Visible = True
    End Sub

    ''' <summary>
    ''' Sum card. The solved test comes first, so a card already showing either of its finished
    ''' texts only shows the hint and is never scored twice, even when lbTel11 now asks for its
    ''' other sum. For example, lb1 solved as 40+5 under lbTel11 "1" shows raadx, not 60+5, when
    ''' clicked later under "4".
    ''' </summary>
    Private Sub lb1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb1.Click
        ' The texts must match exactly, including the two spaces on each side of "=". The solved
        ' state is read from Text alone, not from the colours.
        If lb1.Text = "40+5  =  45" Or lb1.Text = "60+5  =  65" Then
            ' Only raadx is shown. No text, colour, goed or fout picture changes, so a repeat
            ' click leaves the card and the feedback pictures as they were.
            raadx.Visible = True
        ElseIf lbTel11.Text = "1" Then
            ' Across lb1 to lb14, lbTel11 "1" always writes a sum ending "= 45", "2" one ending "=
            ' 54", "3" "= 56" and "4" "= 65". Each of the four values is accepted by seven of the
            ' fourteen cards.
            lb1.Text = "40+5  =  45"
            ' Aqua background with red text marks a solved card. It has to stay in step with the
            ' Text written above, which is what the solved test reads.
            lb1.BackColor = Color.Aqua
            lb1.ForeColor = Color.Red
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel11.Text = "4" Then
            ' Both branches set the same colours, so only the text shows which of the two sums the
            ' card was solved with.
            lb1.Text = "60+5  =  65"
            lb1.BackColor = Color.Aqua
            lb1.ForeColor = Color.Red
            goed3.Visible = True
            goedx.Visible = True
        Else
            ' lbTel11 is compared in full, so "0" or "1+", both written by mn_Click, match no
            ' branch and every unsolved card answers with fout1 and foutx. A card also lands here
            ' when lbTel11 holds one of the other two values, such as "2" for lb1.
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Same pattern as lb1_Click, with sums 54 and 56. Each lbN_Click repeats it with its own pair
    ''' of texts, so the texts in the solved test and in the branches must be edited together.
    ''' </summary>
    Private Sub lb2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb2.Click
        ' lb2, lb6, lb7 and lb11 all take lbTel11 "2" and "3", the 54 and 56 pair.
        If lb2.Text = "50+4  =  54" Or lb2.Text = "50+6  =  56" Then
            raadx.Visible = True
        ElseIf lbTel11.Text = "2" Then
            lb2.Text = "50+4  =  54"
            lb2.BackColor = Color.Aqua
            lb2.ForeColor = Color.Red
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel11.Text = "3" Then
            lb2.Text = "50+6  =  56"
            lb2.BackColor = Color.Aqua
            lb2.ForeColor = Color.Red
            goed3.Visible = True
            goedx.Visible = True
        Else
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Shares its two lbTel11 values with lb9 and lb14. Solving lb3 does not stop lb9 or lb14 from
    ''' being solved under the same value, because each card tests only its own text.
    ''' </summary>
    Private Sub lb3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb3.Click
        ' This card's pair is 54 and 65. A text changed in one branch but not in this test would
        ' leave the card open to being scored again.
        If lb3.Text = "4+50  =  54" Or lb3.Text = "5+60  =  65" Then
            raadx.Visible = True
        ElseIf lbTel11.Text = "2" Then
            lb3.Text = "4+50  =  54"
            lb3.BackColor = Color.Aqua
            lb3.ForeColor = Color.Red
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel11.Text = "4" Then
            lb3.Text = "5+60  =  65"
            lb3.BackColor = Color.Aqua
            lb3.ForeColor = Color.Red
            goed3.Visible = True
            goedx.Visible = True
        Else
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' lb1, lb4, lb8 and lb13 take lbTel11 "1" and "4". As on every card, the solved test must list
    ''' exactly the two texts the branches write.
    ''' </summary>
    Private Sub lb4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb4.Click
        If lb4.Text = "5+40  =  45" Or lb4.Text = "35+30  =  65" Then
            raadx.Visible = True
        ElseIf lbTel11.Text = "1" Then
            lb4.Text = "5+40  =  45"
            lb4.BackColor = Color.Aqua
            lb4.ForeColor = Color.Red
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel11.Text = "4" Then
            lb4.Text = "35+30  =  65"
            lb4.BackColor = Color.Aqua
            lb4.ForeColor = Color.Red
            goed3.Visible = True
            goedx.Visible = True
        Else
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' lb5, lb10 and lb12 take lbTel11 "1" and "3".
    ''' </summary>
    Private Sub lb5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb5.Click
        ' This card pairs 45 with 56, while lb1 pairs 45 with 65. Which two lbTel11 values a card
        ' accepts differs from card to card, so nothing can be assumed from its position.
        If lb5.Text = "25+20  =  45" Or lb5.Text = "6+50  =  56" Then
            raadx.Visible = True
        ElseIf lbTel11.Text = "1" Then
            lb5.Text = "25+20  =  45"
            lb5.BackColor = Color.Aqua
            lb5.ForeColor = Color.Red
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel11.Text = "3" Then
            lb5.Text = "6+50  =  56"
            lb5.BackColor = Color.Aqua
            lb5.ForeColor = Color.Red
            goed3.Visible = True
            goedx.Visible = True
        Else
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Clicking lb6 under "2" and then again under "3" shows goed3 once and raadx once; the 56 text
    ''' is never written over the 54 text.
    ''' </summary>
    Private Sub lb6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb6.Click
        If lb6.Text = "24+30  =  54" Or lb6.Text = "26+30  =  56" Then
            raadx.Visible = True
        ElseIf lbTel11.Text = "2" Then
            lb6.Text = "24+30  =  54"
            lb6.BackColor = Color.Aqua
            lb6.ForeColor = Color.Red
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel11.Text = "3" Then
            lb6.Text = "26+30  =  56"
            lb6.BackColor = Color.Aqua
            lb6.ForeColor = Color.Red
            goed3.Visible = True
            goedx.Visible = True
        Else
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' The solved test runs before lbTel11 is read at all, so a solved lb7 gives raadx even when
    ''' lbTel11 holds "0".
    ''' </summary>
    Private Sub lb7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb7.Click
        If lb7.Text = "28+26  =  54" Or lb7.Text = "20+36  =  56" Then
            raadx.Visible = True
        ElseIf lbTel11.Text = "2" Then
            lb7.Text = "28+26  =  54"
            lb7.BackColor = Color.Aqua
            lb7.ForeColor = Color.Red
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel11.Text = "3" Then
            lb7.Text = "20+36  =  56"
            lb7.BackColor = Color.Aqua
            lb7.ForeColor = Color.Red
            goed3.Visible = True
            goedx.Visible = True
        Else
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub
    Private Sub lb8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb8.Click
        If lb8.Text = "30+15  =  45" Or lb8.Text = "40+25  =  65" Then
            raadx.Visible = True
        ElseIf lbTel11.Text = "1" Then
            lb8.Text = "30+15  =  45"
            lb8.BackColor = Color.Aqua
            lb8.ForeColor = Color.Red
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel11.Text = "4" Then
            lb8.Text = "40+25  =  65"
            lb8.BackColor = Color.Aqua
            lb8.ForeColor = Color.Red
            goed3.Visible = True
            goedx.Visible = True
        Else
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub
    Private Sub lb9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb9.Click
        If lb9.Text = "2+52  =  54" Or lb9.Text = "63+2  =  65" Then
            raadx.Visible = True
        ElseIf lbTel11.Text = "2" Then
            lb9.Text = "2+52  =  54"
            lb9.BackColor = Color.Aqua
            lb9.ForeColor = Color.Red
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel11.Text = "4" Then
            lb9.Text = "63+2  =  65"
            lb9.BackColor = Color.Aqua
            lb9.ForeColor = Color.Red
            goed3.Visible = True
            goedx.Visible = True
        Else
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Under "1" or "3" a first click turns the card Aqua with red text. A click under "2" or "4"
    ''' changes neither the text nor the colours.
    ''' </summary>
    Private Sub lb10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb10.Click
        If lb10.Text = "43+2  =  45" Or lb10.Text = "52+4  =  56" Then
            raadx.Visible = True
        ElseIf lbTel11.Text = "1" Then
            lb10.Text = "43+2  =  45"
            lb10.BackColor = Color.Aqua
            lb10.ForeColor = Color.Red
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel11.Text = "3" Then
            lb10.Text = "52+4  =  56"
            lb10.BackColor = Color.Aqua
            lb10.ForeColor = Color.Red
            goed3.Visible = True
            goedx.Visible = True
        Else
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub
    Private Sub lb11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb11.Click
        If lb11.Text = "22+32  =  54" Or lb11.Text = "3+53  =  56" Then
            raadx.Visible = True
        ElseIf lbTel11.Text = "2" Then
            lb11.Text = "22+32  =  54"
            lb11.BackColor = Color.Aqua
            lb11.ForeColor = Color.Red
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel11.Text = "3" Then
            lb11.Text = "3+53  =  56"
            lb11.BackColor = Color.Aqua
            lb11.ForeColor = Color.Red
            goed3.Visible = True
            goedx.Visible = True
        Else
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub
    Private Sub lb12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb12.Click
        If lb12.Text = "3+42  =  45" Or lb12.Text = "24+32  =  56" Then
            raadx.Visible = True
        ElseIf lbTel11.Text = "1" Then
            lb12.Text = "3+42  =  45"
            lb12.BackColor = Color.Aqua
            lb12.ForeColor = Color.Red
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel11.Text = "3" Then
            lb12.Text = "24+32  =  56"
            lb12.BackColor = Color.Aqua
            lb12.ForeColor = Color.Red
            goed3.Visible = True
            goedx.Visible = True
        Else
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub
    Private Sub lb13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb13.Click
        If lb13.Text = "23+22  =  45" Or lb13.Text = "49+16  =  65" Then
            raadx.Visible = True
        ElseIf lbTel11.Text = "1" Then
            lb13.Text = "23+22  =  45"
            lb13.BackColor = Color.Aqua
            lb13.ForeColor = Color.Red
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel11.Text = "4" Then
            lb13.Text = "49+16  =  65"
            lb13.BackColor = Color.Aqua
            lb13.ForeColor = Color.Red
            goed3.Visible = True
            goedx.Visible = True
        Else
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' A wrong click leaves the card's text and colours untouched, so lb14 can still be solved
    ''' later under "2" or "4".
    ''' </summary>
    Private Sub lb14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb14.Click
        If lb14.Text = "46+8  =  54" Or lb14.Text = "23+42  =  65" Then
            raadx.Visible = True
        ElseIf lbTel11.Text = "2" Then
            lb14.Text = "46+8  =  54"
            lb14.BackColor = Color.Aqua
            lb14.ForeColor = Color.Red
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel11.Text = "4" Then
            lb14.Text = "23+42  =  65"
            lb14.BackColor = Color.Aqua
            lb14.ForeColor = Color.Red
            goed3.Visible = True
            goedx.Visible = True
        Else
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub
End Class
