' Checks the answers of the tile exercises and of the digit keys 1 and 2, using the texts of
' lbTel1 to lbTel6 as step counters that are compared and written as strings. A right answer moves
' its counter on, either to the next step, to the first step of the next block of 20, or to the
' end value, writes the digit the step asks for and shows a goed picture together with goedx. A
' wrong one shows fout pictures with foutx and leaves every counter as it was. Timer100_Tick reads
' goedx or foutx on its next tick for the sound and the scores, shows the praise that belongs to
' the visible goed picture and starts Timer1500 or Timer4000, which clear the marks, load the next
' sum and open the evaluation. These handlers and the timers share only these labels and pictures,
' so counter texts such as "11-", "21" and "100" must match on both sides.
Partial Public Class TEplusEmb
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' In exercise 3 this box is asked first in every sum, since Vraag marks it when (lbTel3 - 1)
    ''' Mod 20 is 0, at steps 1, 21 and 41.
    ''' </summary>
    Friend WithEvents E1b As System.Windows.Forms.Label
    ''' <summary>
    ''' Timer100_Tick hides this picture again when it sees goedx after the next right answer, or
    ''' when an exercise restarts from "1+".
    ''' </summary>
    Friend WithEvents fout1 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Shown on steps 10 and 20 of lbTel4 and lbTel5, the end of each ten; Timer100_Tick answers it
    ''' with raad3, and Timer4000_Tick hides it.
    ''' </summary>
    Friend WithEvents goed3 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' goed1 and goed2 pick the praise Timer100_Tick shows with them, raad1 or raad2.
    ''' </summary>
    Friend WithEvents goed2 As System.Windows.Forms.PictureBox
    Friend WithEvents goed1 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Shown together with fout1a and fout1b by any wrong digit from Klik1 or Klik2, whichever
    ''' exercise is open.
    ''' </summary>
    Friend WithEvents fout1c As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' In exercise 6 goed1c follows a right tens digit and goed2c a right ones digit; on goed2c
    ''' Timer1500_Tick copies tien and een into the result box of the finished sum and empties them.
    ''' </summary>
    Friend WithEvents goed1c As System.Windows.Forms.PictureBox
    Friend WithEvents goed2c As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Ones and tens boxes of exercise 6; Timer100_Tick puts "?" in een while lbTel6 ends with "-"
    ''' and in tien otherwise.
    ''' </summary>
    Friend WithEvents een As System.Windows.Forms.Label
    Friend WithEvents tien As System.Windows.Forms.Label

    ''' <summary>
    ''' Each lb handler tries lbTel4 before lbTel5, so one click advances at most one counter. If
    ''' both counters sit at values this button accepts, only lbTel4 moves.
    ''' </summary>
    Private Sub lb1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb1.Click
        ' The lbTel4 steps 1 to 20 are accepted in turn by lb9, lb13, lb3, lb1, lb11, lb8, lb10,
        ' lb8, lb5, lb4, lb12, lb2, lb7, lb10, lb15, lb6, lb13 or lb16, lb3, lb15 and lb14, so a
        ' new order of tiles means moving these tests between handlers. Timer100_Tick turns "1+"
        ' into "1" when the exercise opens, so "1+" itself matches nothing here.
        If lbTel4.Text = "4" Then
            lbTel4.Text = "5"
            goed2.Visible = True
            ' goedx is the signal Timer100_Tick reads on its next tick to play the sound and count
            ' the point; the goed picture picks the praise.
            goedx.Visible = True
        ElseIf lbTel5.Text = "1" Then
            lbTel5.Text = "2"
            goed1.Visible = True
            goedx.Visible = True
        Else
            ' A wrong click only makes the error pictures visible. This handler never hides them
            ' and leaves every counter unchanged, so the pupil stays on the same step.
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    Private Sub lb2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb2.Click
        If lbTel4.Text = "12" Then
            lbTel4.Text = "13"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "9" Then
            lbTel5.Text = "10"
            goed1.Visible = True
            goedx.Visible = True
        Else
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    Private Sub lb3_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb3.Click
        If lbTel4.Text = "3" Then
            lbTel4.Text = "4"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "18" Then
            lbTel4.Text = "19"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "2" Then
            lbTel5.Text = "3"
            goed2.Visible = True
            goedx.Visible = True
        Else
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    Private Sub lb4_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb4.Click
        ' Step 10 ends the first ten and leaves "11", which Timer4000_Tick turns into "11-" four
        ' seconds later; no handler accepts lbTel4 "11", so a click in that pause goes on to the
        ' lbTel5 test or the error branch.
        If lbTel4.Text = "10" Then
            lbTel4.Text = "11"
            goed3.Visible = True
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

    Private Sub lb5_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb5.Click
        If lbTel4.Text = "9" Then
            lbTel4.Text = "10"
            goed1.Visible = True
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

    Private Sub lb6_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb6.Click
        If lbTel4.Text = "16" Then
            lbTel4.Text = "17"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "3" Then
            lbTel5.Text = "4"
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

    Private Sub lb7_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb7.Click
        If lbTel4.Text = "13" Then
            lbTel4.Text = "14"
            goed1.Visible = True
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

    Private Sub lb8_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb8.Click
        If lbTel4.Text = "6" Then
            lbTel4.Text = "7"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "8" Then
            lbTel4.Text = "9"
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

    Private Sub lb9_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb9.Click
        If lbTel4.Text = "1" Then
            lbTel4.Text = "2"
            goed2.Visible = True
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

    Private Sub lb10_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb10.Click
        If lbTel4.Text = "7" Then
            lbTel4.Text = "8"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "14" Then
            lbTel4.Text = "15"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "20" Then
            ' The twentieth right click sets "21", the value at which Timer4000_Tick opens
            ' Evaluatie(5).
            lbTel5.Text = "21"
            goed3.Visible = True
            goedx.Visible = True
        Else
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    Private Sub lb11_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb11.Click
        If lbTel4.Text = "5" Then
            lbTel4.Text = "6"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "4" Then
            lbTel5.Text = "5"
            goed2.Visible = True
            goedx.Visible = True
        Else
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub
    Private Sub lb12_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb12.Click
        ' The exact text "11-" is required here. A plain "11" in lbTel4 falls through to the
        ' lbTel5 test and then to the error branch.
        If lbTel4.Text = "11-" Then
            lbTel4.Text = "12"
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
    Private Sub lb13_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb13.Click
        If lbTel4.Text = "2" Then
            lbTel4.Text = "3"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "17" Then
            lbTel4.Text = "18"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "5" Then
            lbTel5.Text = "6"
            goed1.Visible = True
            goedx.Visible = True
        Else
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub
    Private Sub lb14_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb14.Click
        If lbTel4.Text = "20" Then
            ' Setting "21" here lets Timer4000_Tick open Evaluatie(4).
            lbTel4.Text = "21"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "13" Then
            lbTel5.Text = "14"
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
    Private Sub lb15_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb15.Click
        If lbTel4.Text = "15" Then
            lbTel4.Text = "16"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "19" Then
            lbTel4.Text = "20"
            goed1.Visible = True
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
    Private Sub lb16_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb16.Click
        ' The same step is accepted by lb13. Changing the answer for lbTel4 "17" means changing
        ' both handlers.
        If lbTel4.Text = "17" Then
            lbTel4.Text = "18"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "7" Then
            lbTel5.Text = "8"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "14" Then
            lbTel5.Text = "15"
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
    ''' This writes the digit "1" into whichever label the current step needs. Branches are tried in
    ''' the order lbTel1, lbTel2, lbTel3, lbTel6, so a counter later in the chain is only examined
    ''' when every earlier one sits at a value not listed.
    ''' </summary>
    Private Sub Klik1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik1.Click
        ' lbTel1 runs in blocks of 20 steps with the same layout at each offset. In every block,
        ' step 4 fills tien2, step 8 fills tien3 and step 10 fills somtien1. For example 4, 24,
        ' 44, 64 and 84 all fill tien2.
        If lbTel1.Text = "4" Then
            lbTel1.Text = "5"
            tien2.Text = "1"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "8" Then
            lbTel1.Text = "9"
            tien3.Text = "1"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "10" Then
            ' With someen1 at step 11 this spells the result; in block 0, 7 + 5, Klik2 then writes
            ' "2" into someen1, giving 12.
            lbTel1.Text = "11"
            somtien1.Text = "1"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "24" Then
            lbTel1.Text = "25"
            tien2.Text = "1"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "28" Then
            lbTel1.Text = "29"
            tien3.Text = "1"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "30" Then
            lbTel1.Text = "31"
            somtien1.Text = "1"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "44" Then
            lbTel1.Text = "45"
            tien2.Text = "1"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "48" Then
            lbTel1.Text = "49"
            tien3.Text = "1"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "50" Then
            lbTel1.Text = "51"
            somtien1.Text = "1"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "64" Then
            lbTel1.Text = "65"
            tien2.Text = "1"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "68" Then
            lbTel1.Text = "69"
            tien3.Text = "1"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "70" Then
            lbTel1.Text = "71"
            somtien1.Text = "1"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "84" Then
            lbTel1.Text = "85"
            tien2.Text = "1"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "88" Then
            lbTel1.Text = "89"
            tien3.Text = "1"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "90" Then
            lbTel1.Text = "91"
            somtien1.Text = "1"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "66" Then
            lbTel1.Text = "67"
            een5.Text = "1"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "67" Then
            lbTel1.Text = "68"
            een4.Text = "1"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "69" Then
            lbTel1.Text = "70"
            een3x.Text = "1"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "71" Then
            ' Step 71 finishes the block and jumps straight to 81, skipping 72 to 80. A branch
            ' keyed on lbTel1 values 72 to 80 can never fire after this.
            lbTel1.Text = "81"
            someen1.Text = "1"
            ' goed3a tells Timer1500_Tick that a sum is finished; it reads the new counter, (81 -
            ' 1) \ 20 = 4, and shows getal1(4) + bij12(4), 3 + 9, through Beeld.
            goed3a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "67" Then
            lbTel2.Text = "68"
            een5.Text = "1"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "68" Then
            lbTel2.Text = "69"
            een4.Text = "1"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "70" Then
            lbTel2.Text = "71"
            een3x.Text = "1"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "72" Then
            lbTel2.Text = "81"
            someen1.Text = "1"
            goed3a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "41" Then
            lbTel3.Text = "42"
            E1b.Text = "1"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "1-" Then
            lbTel6.Text = "2"
            ' een and tien are shared by every lbTel6 step, so each correct click overwrites the
            ' previous exercise's digit.
            een.Text = "1"
            ' goed2c makes Timer1500_Tick store the answer: n = Val("2") - 1 = 1, so Is01 gets
            ' tien & een, "2" & "1" = "21" for this first sum, and both boxes are then emptied.
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "2-" Then
            lbTel6.Text = "3"
            een.Text = "1"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "9-" Then
            lbTel6.Text = "10"
            een.Text = "1"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "11-" Then
            lbTel6.Text = "12"
            een.Text = "1"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "15-" Then
            lbTel6.Text = "16"
            een.Text = "1"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "21-" Then
            lbTel6.Text = "22"
            een.Text = "1"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "25-" Then
            lbTel6.Text = "26"
            een.Text = "1"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "31-" Then
            lbTel6.Text = "32"
            een.Text = "1"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "35-" Then
            lbTel6.Text = "36"
            een.Text = "1"
            goed2c.Visible = True
            goedx.Visible = True
        Else
            ' A wrong digit shows all three fout pictures whichever exercise is open, and
            ' Timer100_Tick then counts the mistake through foutx.
            fout1a.Visible = True
            fout1b.Visible = True
            fout1c.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' This mirrors Klik1 but writes the digit "2". The branch order and the rule that the first
    ''' matching counter wins are the same.
    ''' </summary>
    Private Sub Klik2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik2.Click
        If lbTel1.Text = "6" Then
            lbTel1.Text = "7"
            een5.Text = "2"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "7" Then
            lbTel1.Text = "8"
            een4.Text = "2"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "9" Then
            lbTel1.Text = "10"
            een3x.Text = "2"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "11" Then
            ' The last step of block 0 jumps to 21, the first step of block 1, so Timer1500_Tick
            ' computes (21 - 1) \ 20 = 1 and shows getal1(1) + bij12(1), 6 + 8.
            lbTel1.Text = "21"
            someen1.Text = "2"
            goed3a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "86" Then
            lbTel1.Text = "87"
            een5.Text = "2"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "87" Then
            lbTel1.Text = "88"
            een4.Text = "2"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "89" Then
            lbTel1.Text = "90"
            een3x.Text = "2"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "91" Then
            ' Step 91 jumps to 100, and no branch in either Klik handler matches lbTel1 "100".
            ' After this, clicks are decided by the lbTel2, lbTel3 and lbTel6 tests or end in the
            ' error branch.
            lbTel1.Text = "100"
            someen1.Text = "2"
            ' With lbTel1 at "100", Timer1500_Tick skips Beeld and opens Evaluatie(1).
            goed3a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "1" Then
            lbTel2.Text = "2"
            tien1.Text = "2"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "7" Then
            lbTel2.Text = "8"
            een5.Text = "2"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "8" Then
            lbTel2.Text = "9"
            een4.Text = "2"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "10" Then
            lbTel2.Text = "11"
            een3x.Text = "2"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "12" Then
            ' lbTel2 also jumps from 12 to 21, so values 13 to 20 are never held by lbTel2 through
            ' this path.
            lbTel2.Text = "21"
            someen1.Text = "2"
            goed3a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "87" Then
            lbTel2.Text = "88"
            een5.Text = "2"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "88" Then
            lbTel2.Text = "89"
            een4.Text = "2"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "90" Then
            lbTel2.Text = "91"
            een3x.Text = "2"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "92" Then
            ' "100" ends exercise 2: Timer1500_Tick skips Beeld and calls Evaluatie(2).
            lbTel2.Text = "100"
            someen1.Text = "2"
            goed3a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "6" Then
            ' For the first sum, 86 + 6, the digit 2 is due at steps 6, 8, 10 and 15, in E2b,
            ' somE2, somE3 and somE4, the boxes Vraag picks for (step - 1) Mod 20 = 5, 7, 9 and
            ' 14.
            lbTel3.Text = "7"
            E2b.Text = "2"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "8" Then
            lbTel3.Text = "9"
            somE2.Text = "2"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "10" Then
            lbTel3.Text = "11"
            somE3.Text = "2"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "15" Then
            ' lbTel3 jumps from 15 to 21 and later from 55 to 61. The steps in between are
            ' skipped, so only values listed in some handler are reachable.
            lbTel3.Text = "21"
            somE4.Text = "2"
            ' goed3b lets Timer1500_Tick load the next sum: (21 - 1) \ 20 = 1 gives getal3(1) +
            ' bij3(1), 78 + 5, through Stappen.
            goed3b.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "21" Then
            ' In that sum E1b takes 2, because 78 + 2 = 80.
            lbTel3.Text = "22"
            E1b.Text = "2"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "46" Then
            lbTel3.Text = "47"
            E2b.Text = "2"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "48" Then
            lbTel3.Text = "49"
            somE2.Text = "2"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "50" Then
            lbTel3.Text = "51"
            somE3.Text = "2"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "55" Then
            ' (61 - 1) \ 20 = 3, so the next sum is getal3(3) + bij3(3) = 67 + 7.
            lbTel3.Text = "61"
            somE4.Text = "2"
            goed3b.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "1" Then
            lbTel6.Text = "1-"
            tien.Text = "2"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "4-" Then
            lbTel6.Text = "5"
            een.Text = "2"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "6-" Then
            lbTel6.Text = "7"
            een.Text = "2"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "13-" Then
            lbTel6.Text = "14"
            een.Text = "2"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "17-" Then
            lbTel6.Text = "18"
            een.Text = "2"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "23-" Then
            lbTel6.Text = "24"
            een.Text = "2"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "24-" Then
            lbTel6.Text = "25"
            een.Text = "2"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "28-" Then
            lbTel6.Text = "29"
            een.Text = "2"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "33-" Then
            lbTel6.Text = "34"
            een.Text = "2"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "34-" Then
            lbTel6.Text = "35"
            een.Text = "2"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "36-" Then
            lbTel6.Text = "37"
            een.Text = "2"
            goed2c.Visible = True
            goedx.Visible = True
        Else
            fout1a.Visible = True
            fout1b.Visible = True
            fout1c.Visible = True
            foutx.Visible = True
        End If
    End Sub

End Class
