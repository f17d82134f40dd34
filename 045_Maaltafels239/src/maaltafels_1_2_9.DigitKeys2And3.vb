' Handles clicks on the digit buttons Klik2 and Klik3 by advancing whichever counter label is in
' an expected state. Each handler tests the counters in a fixed order: Klik2 uses lbTel1, lbTel2,
' lbTel4, lbTel5, lbTel7, lbTel8, lbTel9 and lbTel10, and Klik3 uses the same list without lbTel2
' and lbTel5. The first counter whose Text matches a listed state moves to its next state and
' writes text into one answer label, lb1 to lb20. Both handlers share these counters, so a press
' of one button can set up the state the other button reacts to. A press that matches nothing
' shows fout1 and foutx and plays nothing; a match shows goed1 or goed2 and, when aan is visible,
' sets audio.URL.
Imports Microsoft.win32
Imports System.data.sqlserverce

Partial Public Class maaltafels_1_2_9
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Both handlers read and rewrite this label as the last counter in their chains. Its states
    ''' are plain numbers only: each matching press raises it by one and writes a full equation,
    ''' such as "18  =  2 x 9", into one answer label.
    ''' </summary>
    Friend WithEvents lbTel10 As System.Windows.Forms.Label

    ''' <summary>
    ''' Counters are compared as strings in a fixed order, and only the first match runs. An earlier
    ''' counter therefore shadows a later one with the same text: if lbTel1 and lbTel4 both read
    ''' "3", only lbTel1 advances and lb3 gets "2 x 2 = 4".
    ''' </summary>
    Private Sub Klik2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik2.Click
        If lbTel1.Text = "3" Then
            lbTel1.Text = "4"
            lb3.Text = "2 x 2 = 4"
            ' The Aqua background with red text marks a label that received a complete answer.
            ' Every full-answer branch below sets this pair, while single-digit entries such as
            ' lb11 = "2" leave the colours unchanged.
            lb3.BackColor = Color.Aqua
            lb3.ForeColor = Color.Red

            ' Nothing in these two handlers hides goed1, goed2 or goedx again once they are made
            ' visible.
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "11" Then
            ' This is the half-way state. The counter keeps its number with "-" appended, and lb11
            ' receives only the digit "2". These partial entries show goed1 but not goedx.
            lbTel2.Text = "11-"
            lb11.Text = "2"
            goed1.Visible = True
        ElseIf lbTel2.Text = "3-" Then
            ' From "3-" the counter drops the "-" and steps from 3 to 4. lb3 is overwritten with
            ' the whole value "12" rather than having "2" added to its existing text.
            lbTel2.Text = "4"
            lb3.Text = "12"
            lb3.BackColor = Color.Aqua
            lb3.ForeColor = Color.Red

            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "20-" Then
            lbTel2.Text = "21"
            lb20.Text = "12"
            lb20.BackColor = Color.Aqua
            lb20.ForeColor = Color.Red

            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "3" Then
            lbTel4.Text = "4"
            lb3.Text = "2 x 3 = 6"
            lb3.BackColor = Color.Aqua
            lb3.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "18" Then

            ' This branch gives the same product as the lbTel4 "3" branch with the factors
            ' swapped. It writes to lb18 and signals with goed2 instead of goed1.
            lbTel4.Text = "19"
            lb18.Text = "3 x 2 = 6"
            lb18.BackColor = Color.Aqua
            lb18.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True


        ElseIf lbTel5.Text = "1" Then
            ' lbTel5 has nine single-digit states (1, 4, 6, 9, 10, 13, 15, 17, 19). Each one
            ' writes only "2" into the label with that number and appends "-" to the counter.
            lbTel5.Text = "1-"
            lb1.Text = "2"
            goed1.Visible = True

       ElseIf lbTel5.Text = "4" Then
            lbTel5.Text = "4-"
            lb4.Text = "2"
            goed1.Visible = True

   ElseIf lbTel5.Text = "6" Then
            lbTel5.Text = "6-"
            lb6.Text = "2"

            goed1.Visible = True
        ElseIf lbTel5.Text = "9" Then
            lbTel5.Text = "9-"
            lb9.Text = "2"

            goed1.Visible = True
        ElseIf lbTel5.Text = "10" Then
            lbTel5.Text = "10-"
            lb10.Text = "2"

            goed1.Visible = True

  ElseIf lbTel5.Text = "13" Then
            lbTel5.Text = "13-"
            lb13.Text = "2"

            goed1.Visible = True

 ElseIf lbTel5.Text = "15" Then
            lbTel5.Text = "15-"
            lb15.Text = "2"

            goed1.Visible = True

 ElseIf lbTel5.Text = "17" Then
            lbTel5.Text = "17-"
            lb17.Text = "2"

            goed1.Visible = True
 ElseIf lbTel5.Text = "19" Then
            lbTel5.Text = "19-"
            lb19.Text = "2"

            goed1.Visible = True

        ElseIf lbTel5.Text = "7-" Then
            lbTel5.Text = "8"
            lb7.Text = "12"
            lb7.BackColor = Color.Aqua
            lb7.ForeColor = Color.Red

            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "12-" Then
            ' Worked trace: with lbTel5 at "12-", one press of Klik2 writes "12" into lb12 and
            ' sets the counter to "13". A second press then matches the "13" branch above, writes
            ' "2" into lb13 and leaves the counter at "13-".
            lbTel5.Text = "13"
            lb12.Text = "12"
            lb12.BackColor = Color.Aqua
            lb12.ForeColor = Color.Red

            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "16-" Then
            lbTel5.Text = "17"
            lb16.Text = "12"
            lb16.BackColor = Color.Aqua
            lb16.ForeColor = Color.Red

            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel7.Text = "3" Then
            lbTel7.Text = "4"
            lb3.Text = "2 x 9 = 18"
            lb3.BackColor = Color.Aqua
            lb3.ForeColor = Color.Red

            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel7.Text = "18" Then
            lbTel7.Text = "19"
            lb18.Text = "9 x 2 = 18"
            lb18.BackColor = Color.Aqua
            lb18.ForeColor = Color.Red

            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "2" Then
            lbTel8.Text = "2-"
            lb2.Text = "2"
            goed1.Visible = True

        ElseIf lbTel8.Text = "14" Then
            lbTel8.Text = "14-"
            lb14.Text = "2"
            goed1.Visible = True
        ElseIf lbTel8.Text = "16" Then
            lbTel8.Text = "16-"
            lb16.Text = "2"
            goed1.Visible = True


        ElseIf lbTel8.Text = "1-" Then
            ' For lbTel8, finishing with 2 writes "72" into lb1, lb6, lb11 or lb13. Going from
            ' "6-" to "7" here sets up Klik3's lbTel8 "7" branch, which then writes "3" into lb7.
            lbTel8.Text = "2"
            lb1.Text = "72"
            lb1.BackColor = Color.Aqua
            lb1.ForeColor = Color.Red

            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "6-" Then
            lbTel8.Text = "7"
            lb6.Text = "72"
            lb6.BackColor = Color.Aqua
            lb6.ForeColor = Color.Red

            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "11-" Then
            lbTel8.Text = "12"
            lb11.Text = "72"
            lb11.BackColor = Color.Aqua
            lb11.ForeColor = Color.Red

            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "13-" Then
            lbTel8.Text = "14"
            lb13.Text = "72"
            lb13.BackColor = Color.Aqua
            lb13.ForeColor = Color.Red

            goed2.Visible = True
            goedx.Visible = True


        ElseIf lbTel9.Text = "14" Then
            lbTel9.Text = "14-"
            lb14.Text = "2"
            goed1.Visible = True

        ElseIf lbTel9.Text = "17" Then
            lbTel9.Text = "17-"
            lb17.Text = "2"
            goed1.Visible = True
        ElseIf lbTel9.Text = "23" Then
            lbTel9.Text = "23-"
            ' Above 20, lbTel9 reuses the labels with an offset of 20: "23" writes into lb3, "25-"
            ' into lb5, "27" into lb7, and "34" into lb14, the same label that "14" uses.
            lb3.Text = "2"
            goed1.Visible = True
        ElseIf lbTel9.Text = "27" Then
            lbTel9.Text = "27-"
            lb7.Text = "2"
            goed1.Visible = True
        ElseIf lbTel9.Text = "34" Then
            lbTel9.Text = "34-"
            lb14.Text = "2"
            goed1.Visible = True
        ElseIf lbTel9.Text = "37" Then
            lbTel9.Text = "37-"
            lb17.Text = "2"
            goed1.Visible = True

        ElseIf lbTel9.Text = "4-" Then
            lbTel9.Text = "5"
            lb4.Text = "12"
            lb4.BackColor = Color.Aqua
            lb4.ForeColor = Color.Red

            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "13-" Then
            lbTel9.Text = "14"
            lb13.Text = "72"
            lb13.BackColor = Color.Aqua
            lb13.ForeColor = Color.Red

            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "25-" Then
            lbTel9.Text = "26"
            lb5.Text = "12"
            lb5.BackColor = Color.Aqua
            lb5.ForeColor = Color.Red

            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "28-" Then
            lbTel9.Text = "29"
            lb8.Text = "12"
            lb8.BackColor = Color.Aqua
            lb8.ForeColor = Color.Red

            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel9.Text = "30-" Then
            lbTel9.Text = "31"
            lb10.Text = "12"
            lb10.BackColor = Color.Aqua
            lb10.ForeColor = Color.Red

            goed2.Visible = True
            goedx.Visible = True
         ElseIf lbTel9.Text = "33-" Then
            lbTel9.Text = "34"
            ' "33-" finishes lb13 with the same "72" that the "13-" branch writes, because 33
            ' minus 20 is 13.
            lb13.Text = "72"
            lb13.BackColor = Color.Aqua
            lb13.ForeColor = Color.Red

            goed2.Visible = True
            goedx.Visible = True
         ElseIf lbTel10.Text = "9" Then
            ' lbTel10 writes the result first and then the factors, with two spaces on each side
            ' of "=". Single-digit results get two leading spaces, as in "  6  =  3 x 2".
            lbTel10.Text = "10"
            lb9.Text = "18  =  2 x 9"
            lb9.BackColor = Color.Aqua
            lb9.ForeColor = Color.Red

            goed1.Visible = True
            goedx.Visible = True
         ElseIf lbTel10.Text = "15" Then
            lbTel10.Text = "16"
            lb15.Text = "  6  =  3 x 2"
            lb15.BackColor = Color.Aqua
            lb15.ForeColor = Color.Red

            goed1.Visible = True
            goedx.Visible = True
         ElseIf lbTel10.Text = "20" Then
            ' Two presses of Klik2 from "20" first fill lb20 and set "21". The "21" branch then
            ' fills lb1 and sets "22", so the counter wraps from the last label back to the first.
            lbTel10.Text = "21"
            lb20.Text = "10  =  5 x 2"
            lb20.BackColor = Color.Aqua
            lb20.ForeColor = Color.Red

            goed2.Visible = True
            goedx.Visible = True
         ElseIf lbTel10.Text = "21" Then
            lbTel10.Text = "22"
            lb1.Text = "  4  =  2 x 2"
            lb1.BackColor = Color.Aqua
            lb1.ForeColor = Color.Red

            goed1.Visible = True
            goedx.Visible = True
         ElseIf lbTel10.Text = "25" Then
            lbTel10.Text = "26"
            lb5.Text = "12  =  2 x 6"
            lb5.BackColor = Color.Aqua
            lb5.ForeColor = Color.Red

            goed1.Visible = True
            goedx.Visible = True

         ElseIf lbTel10.Text = "28" Then
            lbTel10.Text = "29"
            lb8.Text = "12  =  6 x 2"
            lb8.BackColor = Color.Aqua
            lb8.ForeColor = Color.Red

            goed2.Visible = True
            goedx.Visible = True

         ElseIf lbTel10.Text = "40" Then
            lbTel10.Text = "41"
            lb20.Text = "16  =  8 x 2"
            lb20.BackColor = Color.Aqua
            lb20.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True

        Else
            ' Any counter state not listed in the chain, including a "-" state this key has no
            ' branch for, lands here. The counters stay unchanged, and Exit Sub skips the sound
            ' check.
            fout1.Visible = True
            foutx.Visible = True
            Exit Sub
        End If
        ' aan being visible serves as the sound-on switch. This check runs after the whole chain,
        ' on the right path only.
        If aan.Visible = True Then
            ' Both handlers use this same fixed absolute path, so moving the sound file means
            ' changing each assignment.
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed4.wav"
        End If
    End Sub

    ''' <summary>
    ''' Klik3 follows the same first-match rule. Because its chain has no lbTel2 or lbTel5 branches,
    ''' a state that only those counters hold ends in the Else path. Example: lbTel1 "5" becomes "6"
    ''' and lb5 shows "3 x 2 = 6".
    ''' </summary>
    Private Sub Klik3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik3.Click
        If lbTel1.Text = "5" Then
            lbTel1.Text = "6"
            lb5.Text = "3 x 2 = 6"
            lb5.BackColor = Color.Aqua
            lb5.ForeColor = Color.Red


            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "14" Then
            lbTel1.Text = "15"
            lb14.Text = "2 x 3 = 6"
            lb14.BackColor = Color.Aqua
            lb14.ForeColor = Color.Red


            goed2.Visible = True
            goedx.Visible = True


        ElseIf lbTel4.Text = "5" Then
            lbTel4.Text = "6"
            lb5.Text = "3 x 3 = 9"
            lb5.BackColor = Color.Aqua
            lb5.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "14" Then

            lbTel4.Text = "15"
            lb14.Text = "3 x 3 = 9"
            lb14.BackColor = Color.Aqua
            lb14.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel7.Text = "5" Then
            lbTel7.Text = "6"
            lb5.Text = "3 x 9 = 27"
            lb5.BackColor = Color.Aqua
            lb5.ForeColor = Color.Red

            goed1.Visible = True
            goedx.Visible = True


        ElseIf lbTel7.Text = "14" Then
            lbTel7.Text = "15"
            lb14.Text = "9 x 3 = 27"
            lb14.BackColor = Color.Aqua
            lb14.ForeColor = Color.Red


            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel8.Text = "7" Then
            ' This is a partial entry: the digit "3" goes into lb7 and the counter becomes "7-".
            ' Klik2 has no lbTel8 branch for "7-".
            lbTel8.Text = "7-"
            lb7.Text = "3"
            goed1.Visible = True
        ElseIf lbTel8.Text = "12" Then
            lbTel8.Text = "12-"
            lb12.Text = "3"
            goed1.Visible = True


        ElseIf lbTel8.Text = "10-" Then
            ' For lbTel8, finishing with 3 writes "63" into lb10, lb15 or lb17. lbTel9's "10-"
            ' branch below writes the same "63" into lb10.
            lbTel8.Text = "11"
            lb10.Text = "63"
            lb10.BackColor = Color.Aqua
            lb10.ForeColor = Color.Red

            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "15-" Then
            lbTel8.Text = "16"
            lb15.Text = "63"
            lb15.BackColor = Color.Aqua
            lb15.ForeColor = Color.Red

            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "17-" Then
            lbTel8.Text = "18"
            lb17.Text = "63"
            lb17.BackColor = Color.Aqua
            lb17.ForeColor = Color.Red

            goed2.Visible = True
            goedx.Visible = True


        ElseIf lbTel9.Text = "8" Then
            lbTel9.Text = "8-"
            lb8.Text = "3"
            goed1.Visible = True

        ElseIf lbTel9.Text = "36" Then
            ' This uses the same offset of 20 as in Klik2: state "36" writes its digit into lb16.
            lbTel9.Text = "36-"
            lb16.Text = "3"
            goed1.Visible = True

 ElseIf lbTel9.Text = "10-" Then
            lbTel9.Text = "11"
            lb10.Text = "63"
            lb10.BackColor = Color.Aqua
            lb10.ForeColor = Color.Red

            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "31-" Then
            lbTel9.Text = "32"
            lb11.Text = "63"
            lb11.BackColor = Color.Aqua
            lb11.ForeColor = Color.Red

            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel10.Text = "4" Then
            ' Within lbTel10, goed1 and goed2 do not follow the counter's size: state "4" shows
            ' goed2, while "7" and "11" show goed1.
            lbTel10.Text = "5"
            lb4.Text = "12  =  3 x 4"
            lb4.BackColor = Color.Aqua
            lb4.ForeColor = Color.Red

            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel10.Text = "7" Then
            lbTel10.Text = "8"
            lb7.Text = "18  =  3 x 6"
            lb7.BackColor = Color.Aqua
            lb7.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel10.Text = "11" Then
            lbTel10.Text = "12"
            lb11.Text = "18  =  6 x 3"
            lb11.BackColor = Color.Aqua
            lb11.ForeColor = Color.Red

            goed1.Visible = True
            goedx.Visible = True

        ElseIf lbTel10.Text = "14" Then
            lbTel10.Text = "15"
            lb14.Text = "21  =  7 x 3"
            lb14.BackColor = Color.Aqua
            lb14.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel10.Text = "22" Then
            lbTel10.Text = "23"
            ' After Klik2 moves lbTel10 from "21" to "22" (writing lb1), a press of Klik3 fills
            ' lb2 with "  9  =  3 x 3" and moves the counter to "23".
            lb2.Text = "  9  =  3 x 3"
            lb2.BackColor = Color.Aqua
            lb2.ForeColor = Color.Red

            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel10.Text = "26" Then
            lbTel10.Text = "27"
            lb6.Text = "  6  =  2 x 3"
            lb6.BackColor = Color.Aqua
            lb6.ForeColor = Color.Red

            goed2.Visible = True
            goedx.Visible = True

        ElseIf lbTel10.Text = "30" Then
            lbTel10.Text = "31"
            lb10.Text = "12  =  4 x 3"
            lb10.BackColor = Color.Aqua
            lb10.ForeColor = Color.Red

            goed2.Visible = True
            goedx.Visible = True
        Else
            ' This shows the same error display as Klik2_Click, and Exit Sub again leaves
            ' audio.URL unset.
            fout1.Visible = True
            foutx.Visible = True
            Exit Sub

            End If
        ' The same sound setting is checked after right answers only.
        If aan.Visible = True Then
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed4.wav"
        end if
    End Sub
End Class
