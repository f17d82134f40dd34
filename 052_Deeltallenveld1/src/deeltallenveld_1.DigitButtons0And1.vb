' Runs a division-facts exercise on a Windows form, in which the pupil types the digits of numbers
' by clicking the 0 and 1 buttons. The labels lbTel1 to lbTel7 act as step counters that both
' handlers share. A click finds the first counter standing at a step this digit belongs to, writes
' the digit into an answer box (Hon1 to Hon3, Som1, Som2, deeltalT1, deeltalT2, deeltalE1,
' deeltalE2 or fac4) and moves that counter on, so the next click is judged against the new step.
' Finishing a number also fills a result label, shows ticks and often puts the fact and its
' multiplication check in raadx. Because the counters are shared, one handler can move a counter
' from 13 to 14, a step that only the other handler accepts; clicks that match no step show error
' marks and return before the sound.
Partial Public Class deeltallenveld_1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handles a click on the 0 button. The step counters lbTel1 to lbTel7 hold the current step as
    ''' label text and are compared as strings. The first branch whose counter matches wins, so
    ''' lbTel1 is checked before lbTel2, and so on. A matching branch writes 0 into its field, moves
    ''' its counter on and shows a tick. No match counts as a wrong answer.
    ''' </summary>
    Private Sub Klik0_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik0.Click
        ' Most branches here finish a two-digit answer. For 10, the 1 button at step 13 fills Som1
        ' and moves to 14. This button at step 14 then fills Som2 with 0, moves to 15 and shows 10
        ' : 10 = 1.
        If lbTel1.Text = "2" Then
            ' The lbTel1 steps this button takes run three apart from 2 to 71 (2, 5, 8, ...), plus
            ' the extra text step 38-, and then continue at 92, 95, 98, 101, 116 and 119. Each
            ' branch adds one to its counter, except 38-, which becomes 38.
            lbTel1.Text = "3"
            lb40.Text = "40"
            ' Som2 is the units box, so the 0 written here is the last digit of 40, the product
            ' the pupil types for this fact.
            Som2.Text = "0"
            goed2.Visible = True
            ' raadx pairs the division with the multiplication it rests on: 40 = 10 x 4 is why 40
            ' : 10 = 4.
            raadx.Text = "40 : 10 = 4, want ik weet: 40 = 10 x 4"
            goedx.Visible = True
        ElseIf lbTel1.Text = "5" Then
            ' Steps 2 and 5 drill the two divisions of one product, 40 : 10 and then 40 : 4, and
            ' each goes to its own result label (lb40, then lb94). Most later lbTel1 pairs work
            ' the same way, such as 8 and 11 with 70 in lb70 and lb97.
            lbTel1.Text = "6"
            lb94.Text = "40"
            Som2.Text = "0"
            goed2.Visible = True
            raadx.Text = "40 : 4 = 10, want ik weet: 40 = 4 x 10"
            goedx.Visible = True
        ElseIf lbTel1.Text = "8" Then
            lbTel1.Text = "9"
            lb70.Text = "70"
            Som2.Text = "0"
            goed2.Visible = True
            raadx.Text = "70 : 10 = 7, want ik weet: 70 = 10 x 7"
            goedx.Visible = True
        ElseIf lbTel1.Text = "11" Then
            lbTel1.Text = "12"
            lb97.Text = "70"
            Som2.Text = "0"
            goed2.Visible = True
            raadx.Text = "70 : 7 = 10, want ik weet: 70 = 7 x 10"
            goedx.Visible = True
        ElseIf lbTel1.Text = "14" Then
            lbTel1.Text = "15"
            lb10.Text = "10"
            Som2.Text = "0"
            goed2.Visible = True
            raadx.Text = "10 : 10 = 1, want ik weet: 10 = 10 x 1"
            goedx.Visible = True
        ElseIf lbTel1.Text = "17" Then
            lbTel1.Text = "18"
            lb91.Text = "10"
            Som2.Text = "0"
            goed2.Visible = True
            raadx.Text = "10 : 1 = 10, want ik weet: 10 = 1 x 10"
            goedx.Visible = True
        ElseIf lbTel1.Text = "20" Then
            lbTel1.Text = "21"
            lb50.Text = "50"
            Som2.Text = "0"
            goed2.Visible = True
            raadx.Text = "50 : 10 = 5, want ik weet: 50 = 10 x 5"
            goedx.Visible = True
        ElseIf lbTel1.Text = "23" Then
            lbTel1.Text = "24"
            lb95.Text = "50"
            Som2.Text = "0"
            goed2.Visible = True
            raadx.Text = "50 : 5 = 10, want ik weet: 50 = 5 x 10"
            goedx.Visible = True
        ElseIf lbTel1.Text = "26" Then
            lbTel1.Text = "27"
            lb80.Text = "80"
            Som2.Text = "0"
            goed2.Visible = True
            raadx.Text = "80 : 10 = 8, want ik weet: 80 = 10 x 8"
            goedx.Visible = True
        ElseIf lbTel1.Text = "29" Then
            lbTel1.Text = "30"
            lb98.Text = "80"
            Som2.Text = "0"
            goed2.Visible = True
            raadx.Text = "80 : 8 = 10, want ik weet: 80 = 8 x 10"
            goedx.Visible = True
        ElseIf lbTel1.Text = "32" Then
            lbTel1.Text = "33"
            lb30.Text = "30"
            Som2.Text = "0"
            goed2.Visible = True
            raadx.Text = "30 : 10 = 3, want ik weet: 30 = 10 x 3"
            goedx.Visible = True
        ElseIf lbTel1.Text = "35" Then
            lbTel1.Text = "36"
            lb93.Text = "30"
            Som2.Text = "0"
            goed2.Visible = True
            raadx.Text = "30 : 3 = 10, want ik weet: 30 = 3 x 10"
            goedx.Visible = True
        ElseIf lbTel1.Text = "38-" Then
            ' "38-" and "38" are different strings, so this test and the next can never both match
            ' one click. This step puts the middle 0 of 100 into Hon2 and shows only goed1,
            ' leaving raadx alone until the last digit is in.
            lbTel1.Text = "38"
            Hon2.Text = "0"
            goed1.Visible = True

        ElseIf lbTel1.Text = "38" Then
            ' Step 38 finishes 100 in Hon3, the third box of the hundreds answer, and only then
            ' fills lb100 and shows the fact 100 : 10 = 10.
            lbTel1.Text = "39"
            lb100.Text = "100"
            Hon3.Text = "0"
            goed2.Visible = True
            raadx.Text = "100 : 10 = 10, want ik weet: 100 = 10 x 10"
            goedx.Visible = True

        ElseIf lbTel1.Text = "41" Then
            ' Step 41 repeats the fact from step 14 and writes the same label lb10 again, so
            ' lb10's text alone can't show which of the two steps filled it.
            lbTel1.Text = "42"
            lb10.Text = "10"
            Som2.Text = "0"
            goed2.Visible = True
            raadx.Text = "10 : 10 = 1, want ik weet: 10 = 10 x 1"
            goedx.Visible = True
        ElseIf lbTel1.Text = "44" Then
            lbTel1.Text = "45"
            ' Steps 44 and 47 give the 20 pair with 10 and 2. lbTel2's steps 17 and 14 repeat
            ' these facts with the same labels lb20 and lb92.
            lb20.Text = "20"
            Som2.Text = "0"
            goed2.Visible = True
            raadx.Text = "20 : 10 = 2, want ik weet: 20 = 10 x 2"
            goedx.Visible = True
        ElseIf lbTel1.Text = "47" Then
            lbTel1.Text = "48"
            lb92.Text = "20"
            Som2.Text = "0"
            goed2.Visible = True
            raadx.Text = "20 : 2 = 10, want ik weet: 20 = 2 x 10"
            goedx.Visible = True
        ElseIf lbTel1.Text = "50" Then
            lbTel1.Text = "51"
            lb90.Text = "90"
            Som2.Text = "0"
            goed2.Visible = True
            raadx.Text = "90 : 10 = 9, want ik weet: 90 = 10 x 9"
            goedx.Visible = True
        ElseIf lbTel1.Text = "53" Then
            lbTel1.Text = "54"
            lb99.Text = "90"
            Som2.Text = "0"
            goed2.Visible = True
            raadx.Text = "90 : 9 = 10, want ik weet: 90 = 9 x 10"
            goedx.Visible = True
        ElseIf lbTel1.Text = "56" Then
            lbTel1.Text = "57"
            lb60.Text = "60"
            Som2.Text = "0"
            goed2.Visible = True
            raadx.Text = "60 : 10 = 6, want ik weet: 60 = 10 x 6"
            goedx.Visible = True
        ElseIf lbTel1.Text = "59" Then
            lbTel1.Text = "60"
            lb96.Text = "60"
            Som2.Text = "0"
            goed2.Visible = True
            raadx.Text = "60 : 6 = 10, want ik weet: 60 = 6 x 10"
            goedx.Visible = True
        ElseIf lbTel1.Text = "62" Then
            lbTel1.Text = "63"
            ' Which label gets a value is fixed by the branch, not by the label's name. Here lb35
            ' gets 20, and 40 goes to lb40, lb94 or lb75 depending on the step.
            lb35.Text = "20"
            Som2.Text = "0"
            goed2.Visible = True
            raadx.Text = "20 : 5 = 4, want ik weet: 20 = 5 x 4"
            goedx.Visible = True
        ElseIf lbTel1.Text = "65" Then
            lbTel1.Text = "66"
            lb44.Text = "20"
            Som2.Text = "0"
            goed2.Visible = True
            raadx.Text = "20 : 4 = 5, want ik weet: 20 = 4 x 5"
            goedx.Visible = True
        ElseIf lbTel1.Text = "68" Then
            ' Steps 68 and 71 repeat the 50 facts from steps 23 and 20 in reverse order and reuse
            ' lb95 and lb50.
            lbTel1.Text = "69"
            lb95.Text = "50"
            Som2.Text = "0"
            goed2.Visible = True
            raadx.Text = "50 : 5 = 10, want ik weet: 50 = 5 x 10"
            goedx.Visible = True
        ElseIf lbTel1.Text = "71" Then
            lbTel1.Text = "72"
            lb50.Text = "50"
            Som2.Text = "0"
            goed2.Visible = True
            raadx.Text = "50 : 10 = 5, want ik weet: 50 = 10 x 5"
            goedx.Visible = True
        ElseIf lbTel1.Text = "92" Then
            ' After 71, the next lbTel1 step this button takes is 92. Here 30 : 5 and 30 : 6 use
            ' lb55 and lb46, the same labels that lbTel4's steps 46 and 42 fill with 30.
            lbTel1.Text = "93"
            lb55.Text = "30"
            Som2.Text = "0"
            goed2.Visible = True
            raadx.Text = "30 : 5 = 6, want ik weet: 30 = 5 x 6"
            goedx.Visible = True
        ElseIf lbTel1.Text = "95" Then
            lbTel1.Text = "96"
            lb46.Text = "30"
            Som2.Text = "0"
            goed2.Visible = True
            raadx.Text = "30 : 6 = 5, want ik weet: 30 = 6 x 5"
            goedx.Visible = True
        ElseIf lbTel1.Text = "98" Then
            lbTel1.Text = "99"
            lb15.Text = "10"
            Som2.Text = "0"
            goed2.Visible = True
            raadx.Text = "10 : 5 = 2, want ik weet: 10 = 5 x 2"
            goedx.Visible = True
        ElseIf lbTel1.Text = "101" Then
            lbTel1.Text = "102"
            lb42.Text = "10"
            Som2.Text = "0"
            goed2.Visible = True
            raadx.Text = "10 : 2 = 5, want ik weet: 10 = 2 x 5"
            goedx.Visible = True
        ElseIf lbTel1.Text = "116" Then
            lbTel1.Text = "117"
            ' Steps 116 and 119 give the 40 pair with 5 and 8 through lb75 and lb48, the labels
            ' that lbTel6 fills at steps 46 and 42.
            lb75.Text = "40"
            Som2.Text = "0"
            goed2.Visible = True
            raadx.Text = "40 : 5 = 8, want ik weet: 40 = 5 x 8"
            goedx.Visible = True
        ElseIf lbTel1.Text = "119" Then
            lbTel1.Text = "120"
            lb48.Text = "40"
            Som2.Text = "0"
            goed2.Visible = True
            raadx.Text = "40 : 8 = 5, want ik weet: 40 = 8 x 5"
            goedx.Visible = True

        ElseIf lbTel2.Text = "14" Then
            ' lbTel2 is only tested once no lbTel1 value has matched. If lbTel1 and lbTel2 both
            ' read "14", this click runs the lbTel1 branch, and lbTel2 stays at 14 for a later
            ' click.
            lbTel2.Text = "15"
            lb92.Text = "20"
            Som2.Text = "0"
            goed2.Visible = True
            raadx.Text = "20 : 2 = 10, want ik weet: 20 = 2 x 10"
            goedx.Visible = True
        ElseIf lbTel2.Text = "17" Then
            lbTel2.Text = "18"
            lb20.Text = "20"
            Som2.Text = "0"
            goed2.Visible = True
            raadx.Text = "20 : 10 = 2, want ik weet: 20 = 10 x 2"
            goedx.Visible = True
        ElseIf lbTel2.Text = "20" Then
            lbTel2.Text = "21"
            lb42.Text = "10"
            Som2.Text = "0"
            goed2.Visible = True
            raadx.Text = "10 : 2 = 5, want ik weet: 10 = 2 x 5"
            goedx.Visible = True
        ElseIf lbTel2.Text = "23" Then
            lbTel2.Text = "24"
            lb15.Text = "10"
            Som2.Text = "0"
            goed2.Visible = True
            raadx.Text = "10 : 5 = 2, want ik weet: 10 = 5 x 2"
            goedx.Visible = True
        ElseIf lbTel2.Text = "74" Then
            lbTel2.Text = "75"
            ' lbTel2 steps 74 and 77 give the 30 facts in the opposite order to lbTel1's steps 32
            ' and 35, reusing lb93 and lb30.
            lb93.Text = "30"
            Som2.Text = "0"
            goed2.Visible = True
            raadx.Text = "30 : 3 = 10, want ik weet: 30 = 3 x 10"
            goedx.Visible = True
        ElseIf lbTel2.Text = "77" Then
            lbTel2.Text = "78"
            lb30.Text = "30"
            Som2.Text = "0"
            goed2.Visible = True
            raadx.Text = "30 : 10 = 3, want ik weet: 30 = 10 x 3"
            goedx.Visible = True

        ElseIf lbTel3.Text = "14" Then
            ' lbTel3 steps 14 and 17 follow the 1 handler's lbTel3 steps 13 and 16. Each pair
            ' types 10: Som1 gets 1 there and Som2 gets 0 here.
            lbTel3.Text = "15"
            lb91.Text = "10"
            Som2.Text = "0"
            goed2.Visible = True
            raadx.Text = "10 : 1 = 10, want ik weet: 10 = 1 x 10"
            goedx.Visible = True
        ElseIf lbTel3.Text = "17" Then
            lbTel3.Text = "18"
            lb10.Text = "10"
            Som2.Text = "0"
            goed2.Visible = True
            raadx.Text = "10 : 10 = 1, want ik weet: 10 = 10 x 1"
            goedx.Visible = True
        ElseIf lbTel3.Text = "53" Then
            ' In the same way, the 1 handler's lbTel3 step 52 sets Som1 to 1 and moves to 53,
            ' where this branch adds the 0 of 10.
            lbTel3.Text = "54"
            lb10.Text = "10"
            Som2.Text = "0"
            goed2.Visible = True
            raadx.Text = "10 : 10 = 1, want ik weet: 10 = 10 x 1"
            goedx.Visible = True
        ElseIf lbTel3.Text = "62" Then
            lbTel3.Text = "63"
            ' lbTel3 steps 62 and 65 give the 20 pair with 4 and 5, the reverse of lbTel1's steps
            ' 62 and 65, which write lb35 and then lb44.
            lb44.Text = "20"
            Som2.Text = "0"
            goed2.Visible = True
            raadx.Text = "20 : 4 = 5, want ik weet: 20 = 4 x 5"
            goedx.Visible = True
        ElseIf lbTel3.Text = "65" Then
            lbTel3.Text = "66"
            lb35.Text = "20"
            Som2.Text = "0"
            goed2.Visible = True
            raadx.Text = "20 : 5 = 4, want ik weet: 20 = 5 x 4"
            goedx.Visible = True
        ElseIf lbTel3.Text = "98" Then
            lbTel3.Text = "99"
            ' lbTel3 steps 98 and 101 give 40 : 4 and then 40 : 10, the reverse of lbTel1's steps
            ' 2 and 5.
            lb94.Text = "40"
            Som2.Text = "0"
            goed2.Visible = True
            raadx.Text = "40 : 4 = 10, want ik weet: 40 = 4 x 10"
            goedx.Visible = True
        ElseIf lbTel3.Text = "101" Then
            lbTel3.Text = "102"
            lb40.Text = "40"
            Som2.Text = "0"
            goed2.Visible = True
            raadx.Text = "40 : 10 = 4, want ik weet: 40 = 10 x 4"
            goedx.Visible = True



        ElseIf lbTel4.Text = "42" Then
            ' These lbTel4 and lbTel6 steps fill deeltalE1 or deeltalE2 instead of Som2 and leave
            ' raadx as it was.
            lbTel4.Text = "43"
            ' deeltalE1 and deeltalE2 are the units boxes beside the tens boxes deeltalT1 and
            ' deeltalT2 that the 1 handler fills. A 0 at lbTel4 step 42 puts 30 in lb46, and at
            ' step 46 it puts 30 in lb55.
            deeltalE1.Text = "0"
            lb46.Text = "30"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "46" Then
            lbTel4.Text = "47"
            deeltalE2.Text = "0"
            lb55.Text = "30"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "42" Then
            lbTel6.Text = "43"
            ' lbTel6 repeats lbTel4's steps 42 and 46 for 40, through lb48 and lb75. It is tested
            ' only when lbTel4 stands at neither step.
            deeltalE1.Text = "0"
            lb48.Text = "40"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "46" Then
            lbTel6.Text = "47"
            deeltalE2.Text = "0"
            lb75.Text = "40"
            goed2.Visible = True
            goedx.Visible = True
        Else
            ' A digit that fits no step leaves every counter unchanged, so the pupil can try again
            ' at the same step. This handler never sets a tick or error mark back to hidden.
            fout1.Visible = True
            foutx.Visible = True
            Exit Sub

        End If
        ' Runs after every branch but the wrong answer, which leaves the Sub above, while aan is
        ' visible. Setting URL on the Media Player control loads that fixed file path; with
        ' autoStart on, it plays at once.
        If aan.Visible = True Then
            ' The same sound plays for a middle digit, such as the 38- step that shows only goed1,
            ' as for a finished answer.
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed2.wav"
        End If
    End Sub
 
    ''' <summary>
    ''' Handles a click on the 1 button with the same rules as the 0 handler: the first matching
    ''' counter wins, and a match writes 1 and advances that counter. Most branches here fill a tens
    ''' digit (Som1, deeltalT1 or deeltalT2) and show only goed1. The explanation appears when the
    ''' next digit completes the answer.
    ''' </summary>
    Private Sub Klik1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik1.Click


        ' Most lbTel1 steps here sit one before a step the 0 handler takes: 13 to 14, 16 to 17, 37
        ' to 38-, 40 to 41, 97 to 98 and 100 to 101. A 1 and then a 0 therefore types 10 in Som1
        ' and Som2, or 100 through Hon1 to Hon3.
        If lbTel1.Text = "13" Then
            lbTel1.Text = "14"
            Som1.Text = "1"
            goed1.Visible = True
        ElseIf lbTel1.Text = "16" Then
            lbTel1.Text = "17"
            Som1.Text = "1"
            goed1.Visible = True
        ElseIf lbTel1.Text = "37" Then
            ' Goes to 38-, not 38, so the next 0 click fills Hon2 before the 38 branch fills Hon3.
            lbTel1.Text = "38-"
            Hon1.Text = "1"
            goed1.Visible = True
        ElseIf lbTel1.Text = "40" Then
            lbTel1.Text = "41"
            Som1.Text = "1"
            goed1.Visible = True
        ElseIf lbTel1.Text = "97" Then
            lbTel1.Text = "98"
            Som1.Text = "1"
            goed1.Visible = True
        ElseIf lbTel1.Text = "100" Then
            lbTel1.Text = "101"
            Som1.Text = "1"
            goed1.Visible = True
        ElseIf lbTel1.Text = "79" Then
            lbTel1.Text = "80"
            Som1.Text = "1"
            goed1.Visible = True
        ElseIf lbTel1.Text = "82" Then
            lbTel1.Text = "83"
            Som1.Text = "1"
            goed1.Visible = True
        ElseIf lbTel2.Text = "7" Then
            lbTel2.Text = "8"
            Som1.Text = "1"
            goed1.Visible = True
        ElseIf lbTel2.Text = "10" Then
            lbTel2.Text = "11"
            Som1.Text = "1"
            goed1.Visible = True
        ElseIf lbTel2.Text = "19" Then
            lbTel2.Text = "20"
            Som1.Text = "1"
            goed1.Visible = True
        ElseIf lbTel2.Text = "22" Then
            lbTel2.Text = "23"
            Som1.Text = "1"
            goed1.Visible = True
        ElseIf lbTel2.Text = "28" Then
            lbTel2.Text = "29"
            Som1.Text = "1"
            goed1.Visible = True
        ElseIf lbTel2.Text = "31" Then
            lbTel2.Text = "32"
            Som1.Text = "1"
            goed1.Visible = True
        ElseIf lbTel2.Text = "34" Then
            lbTel2.Text = "35"
            Som1.Text = "1"
            goed1.Visible = True
        ElseIf lbTel2.Text = "37" Then
            lbTel2.Text = "38"
            Som1.Text = "1"
            goed1.Visible = True
        ElseIf lbTel2.Text = "40" Then
            lbTel2.Text = "41"
            Som1.Text = "1"
            goed1.Visible = True
        ElseIf lbTel2.Text = "49" Then
            lbTel2.Text = "50"
            Som1.Text = "1"
            goed1.Visible = True
        ElseIf lbTel2.Text = "52" Then
            lbTel2.Text = "53"
            Som1.Text = "1"
            goed1.Visible = True
        ElseIf lbTel2.Text = "61" Then
            lbTel2.Text = "62"
            Som1.Text = "1"
            goed1.Visible = True
        ElseIf lbTel2.Text = "64" Then
            lbTel2.Text = "65"
            Som1.Text = "1"
            goed1.Visible = True
        ElseIf lbTel2.Text = "91" Then
            lbTel2.Text = "92"
            Som1.Text = "1"
            goed1.Visible = True
        ElseIf lbTel2.Text = "94" Then
            lbTel2.Text = "95"
            Som1.Text = "1"
            goed1.Visible = True
        ElseIf lbTel2.Text = "103" Then
            lbTel2.Text = "104"
            Som1.Text = "1"
            goed1.Visible = True
        ElseIf lbTel2.Text = "106" Then
            lbTel2.Text = "107"
            Som1.Text = "1"
            goed1.Visible = True

        ElseIf lbTel2.Text = "83" Then
            ' At steps 83, 116 and 119 the 1 is the units digit of 21, so these branches set Som2
            ' and show the fact. Steps 83 and 119 both give 21 : 7 through lb27, and 116 gives 21
            ' : 3 through lb63.
            lbTel2.Text = "84"
            lb27.Text = "21"
            Som2.Text = "1"
            goed2.Visible = True
            raadx.Text = "21 : 7 = 3, want ik weet: 21 = 7 x 3"
            goedx.Visible = True
        ElseIf lbTel2.Text = "116" Then
            lbTel2.Text = "117"
            lb63.Text = "21"
            Som2.Text = "1"
            goed2.Visible = True
            raadx.Text = "21 : 3 = 7, want ik weet: 21 = 3 x 7"
            goedx.Visible = True
        ElseIf lbTel2.Text = "119" Then
            lbTel2.Text = "120"
            lb27.Text = "21"
            Som2.Text = "1"
            goed2.Visible = True
            raadx.Text = "21 : 7 = 3, want ik weet: 21 = 7 x 3"
            goedx.Visible = True

        ElseIf lbTel3.Text = "13" Then
            lbTel3.Text = "14"
            Som1.Text = "1"
            goed1.Visible = True
        ElseIf lbTel3.Text = "16" Then
            lbTel3.Text = "17"
            Som1.Text = "1"
            goed1.Visible = True
        ElseIf lbTel3.Text = "52" Then
            lbTel3.Text = "53"
            Som1.Text = "1"
            goed1.Visible = True
        ElseIf lbTel3.Text = "67" Then
            lbTel3.Text = "68"
            Som1.Text = "1"
            goed1.Visible = True
        ElseIf lbTel3.Text = "70" Then
            lbTel3.Text = "71"
            Som1.Text = "1"
            goed1.Visible = True
        ElseIf lbTel3.Text = "103" Then
            lbTel3.Text = "104"
            Som1.Text = "1"
            goed1.Visible = True
        ElseIf lbTel3.Text = "49" Then
            ' Moves two steps in one click, from 49 to 51, and fills only Som2, because this
            ' answer is the single digit 1.
            lbTel3.Text = "51"
            ' This one-digit answer fills lb1 and Som2 together, because no tens digit comes
            ' first.
            lb1.Text = "1"
            Som2.Text = "1"
            goed2.Visible = True
            raadx.Text = "1  :  1  =  1, want ik weet: 1  =  1  x  1"
            goedx.Visible = True
        ElseIf lbTel4.Text = "1" Then
            ' For each of lbTel4 to lbTel7, a 1 at step 51 goes to deeltalT1 and at step 55 to
            ' deeltalT2, showing only goed1. lbTel4 does the same at steps 1 and 5.
            lbTel4.Text = "2"
            deeltalT1.Text = "1"
            goed1.Visible = True
        ElseIf lbTel4.Text = "5" Then
            lbTel4.Text = "6"
            deeltalT2.Text = "1"
            goed1.Visible = True
        ElseIf lbTel4.Text = "51" Then
            lbTel4.Text = "52"
            deeltalT1.Text = "1"
            goed1.Visible = True
        ElseIf lbTel4.Text = "55" Then
            lbTel4.Text = "56"
            deeltalT2.Text = "1"
            goed1.Visible = True
        ElseIf lbTel4.Text = "98" Then
            ' Jumps from 98 straight to 101 and fills fac4. The lbTel5, lbTel6 and lbTel7 branches
            ' at 98 make the same jump.
            lbTel4.Text = "101"
            fac4.Text = "1"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "97" Then
            ' At step 97 the counter does not move and no tick or error mark is shown. The click
            ' only shows pic0 and a hint, so the step stays open for another click. The sound
            ' below still plays.
            pic0.Visible = True
            raad4.Text = "Ik  deelde ... 6 keer 1 uit. Dus ... !"

        ElseIf lbTel5.Text = "2" Then
            ' lbTel5 steps 2 and 6 put 1 in the units boxes and show 21 in lb27 or lb63, the
            ' labels that lbTel2's 21 facts also use. They leave raadx unchanged.
            lbTel5.Text = "3"
            deeltalE1.Text = "1"
            lb27.Text = "21"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "6" Then
            lbTel5.Text = "7"
            deeltalE2.Text = "1"
            lb63.Text = "21"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "51" Then
            lbTel5.Text = "52"
            deeltalT1.Text = "1"
            goed1.Visible = True
        ElseIf lbTel5.Text = "55" Then
            lbTel5.Text = "56"
            deeltalT2.Text = "1"
            goed1.Visible = True
        ElseIf lbTel5.Text = "97" Then
            ' Same hint as lbTel4 at 97, with 7 in place of 6. The lbTel6 and lbTel7 versions use
            ' 8 and 9.
            pic0.Visible = True
            raad4.Text = "Ik  deelde ... 7 keer 1 uit. Dus ... !"
        ElseIf lbTel5.Text = "98" Then
            lbTel5.Text = "101"
            fac4.Text = "1"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "51" Then
            lbTel6.Text = "52"
            deeltalT1.Text = "1"
            goed1.Visible = True
        ElseIf lbTel6.Text = "55" Then
            lbTel6.Text = "56"
            deeltalT2.Text = "1"
            goed1.Visible = True
        ElseIf lbTel6.Text = "97" Then
            pic0.Visible = True
            raad4.Text = "Ik  deelde ... 8 keer 1 uit. Dus ... !"
        ElseIf lbTel6.Text = "98" Then
            lbTel6.Text = "101"
            fac4.Text = "1"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "51" Then
            lbTel7.Text = "52"
            deeltalT1.Text = "1"
            goed1.Visible = True
        ElseIf lbTel7.Text = "55" Then
            lbTel7.Text = "56"
            deeltalT2.Text = "1"
            goed1.Visible = True
        ElseIf lbTel7.Text = "92" Then
            ' lbTel7 step 92 is the only branch in this handler whose result is 81, shown in lb89,
            ' with 1 as its units digit in deeltalE1.
            lbTel7.Text = "93"
            deeltalE1.Text = "1"
            lb89.Text = "81"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "97" Then
            pic0.Visible = True
            raad4.Text = "Ik  deelde ... 9 keer 1 uit. Dus ... !"
        ElseIf lbTel7.Text = "98" Then
            lbTel7.Text = "101"
            fac4.Text = "1"
            goed2.Visible = True
            goedx.Visible = True
        Else
            ' As in the 0 handler, the counters stay put, so a wrong digit can be followed by a
            ' retry at the same step.
            fout1.Visible = True
            foutx.Visible = True
            Exit Sub
        End If
        ' Plays the file only after a right click (a wrong click leaves the Sub above), and only
        ' while aan is visible.
        If aan.Visible = True Then
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed2.wav"
        End If
    End Sub
End Class
