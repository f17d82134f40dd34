' Runs the answer checking and screen flow of a number-field exercise form. The 7, 8 and 9 buttons
' compare the step counters lbTel1 to lbTel7, kept as label text, with fixed values. On a match
' they move that counter on, write the digit and product, and make marker controls visible.
' Timer100_Tick polls those markers: it turns goedx and foutx into score updates and hides them
' again, and it uses goed1, goed2 and fout1 to pick the feedback text and to enable Timer1200 or
' Timer2400. The text "1+" in any counter marks a new exercise, and control visibility is the
' shared state throughout, including aan as the sound switch that btAan and btUit flip.
Imports System.Data.SqlClient
Imports System.Data.SqlServerCe
Imports System
Imports System.Windows.Forms

Partial Public Class productenveld_1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handles the 7 button. The labels lbTel1 to lbTel6 act as step counters, each holding the
    ''' current step number as text. A branch runs only when a counter holds exactly its string. The
    ''' ElseIf chain stops at the first match, so at most one step is answered per click, and the
    ''' order of the tests decides which counter is served when more than one holds a listed value.
    ''' </summary>
    Private Sub Klik7_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik7.Click
        ' Branches that set only Som1 and goed1 record the first digit of an answer and leave
        ' raadx untouched. The finished sum is shown by a later branch that writes Som2.
        If lbTel1.Text = "79" Then
            ' The counter moves on by one, so the next press is tested against 80, a value that
            ' none of the 7, 8 and 9 handlers lists for lbTel1.
            lbTel1.Text = "80"
            Som1.Text = "7"
            goed1.Visible = True


        ElseIf lbTel1.Text = "109" Then
            lbTel1.Text = "110"
            Som1.Text = "7"
            goed1.Visible = True

        ElseIf lbTel2.Text = "55" Then
            lbTel2.Text = "56"
            Som1.Text = "7"
            goed1.Visible = True

        ElseIf lbTel2.Text = "115" Then
            lbTel2.Text = "116"
            Som1.Text = "7"
            goed1.Visible = True


        ElseIf lbTel3.Text = "26" Then
            lbTel3.Text = "27"
            ' The cell for "a x b" is lb((a - 1) * 10 + b). For 9 x 3 that gives (9 - 1) * 10 + 3
            ' = 83, and every product cell written in these handlers follows the same rule, e.g. 3
            ' x 9 goes to lb29.
            lb83.Text = "27"
            Som2.Text = "7"
            goed2.Visible = True
            ' raadx is only filled in here. It stays hidden until Timer100_Tick sees goed2 and
            ' shows it, and goedx is consumed by that same tick to raise the right-answer score
            ' once.
            raadx.Text = "9 x 3   =   27"
            goedx.Visible = True


        ElseIf lbTel3.Text = "86" Then
            lbTel3.Text = "87"
            lb29.Text = "27"
            Som2.Text = "7"
            goed2.Visible = True
            raadx.Text = "3 x 9   =   27"
            goedx.Visible = True


        ElseIf lbTel4.Text = "28" Then
            lbTel4.Text = "29"
            Som1.Text = "7"
            goed1.Visible = True

        ElseIf lbTel4.Text = "52" Then
            lbTel4.Text = "53"
            Som1.Text = "7"
            goed1.Visible = True

        ElseIf lbTel4.Text = "88" Then
            lbTel4.Text = "89"
            Som1.Text = "7"
            goed1.Visible = True

        ElseIf lbTel4.Text = "112" Then
            lbTel4.Text = "113"
            Som1.Text = "7"
            goed1.Visible = True


        ElseIf lbTel4.Text = "1" Then
            ' Timer100_Tick starts this exercise at "1" with lb7 (1 x 7) marked "?". Because 7 has
            ' one digit, a single press finishes the product and the counter skips from 1 to 3
            ' instead of passing through 2.
            lbTel4.Text = "3"
            lb7.Text = "7"
            Som2.Text = "7"
            goed2.Visible = True
            raadx.Text = "1 x 7   =   7"
            goedx.Visible = True


        ElseIf lbTel4.Text = "38" Then
            lbTel4.Text = "39"
            lb29.Text = "27"
            Som2.Text = "7"
            goed2.Visible = True
            raadx.Text = "3 x 9   =   27"
            goedx.Visible = True


        ElseIf lbTel4.Text = "61" Then
            lbTel4.Text = "63"
            lb61.Text = "7"
            Som2.Text = "7"
            goed2.Visible = True
            raadx.Text = "7 x 1   =   7"
            goedx.Visible = True



        ElseIf lbTel4.Text = "98" Then
            lbTel4.Text = "99"
            lb83.Text = "27"
            Som2.Text = "7"
            goed2.Visible = True
            raadx.Text = "9 x 3   =   27"
            goedx.Visible = True


        ElseIf lbTel5.Text = "85" Then
            lbTel5.Text = "86"
            Som1.Text = "7"
            goed1.Visible = True


        ElseIf lbTel5.Text = "88" Then
            lbTel5.Text = "89"
            Som1.Text = "7"
            goed1.Visible = True


        ElseIf lbTel5.Text = "112" Then
            lbTel5.Text = "113"
            Som1.Text = "7"
            goed1.Visible = True


        ElseIf lbTel6.Text = "103" Then
            lbTel6.Text = "104"
            Som1.Text = "7"
            goed1.Visible = True


        ElseIf lbTel6.Text = "14" Then
            lbTel6.Text = "15"
            lb83.Text = "27"
            Som2.Text = "7"
            goed2.Visible = True
            raadx.Text = "9 x 3   =   27"
            goedx.Visible = True


        ElseIf lbTel6.Text = "17" Then
            lbTel6.Text = "18"
            lb29.Text = "27"
            Som2.Text = "7"
            goed2.Visible = True
            raadx.Text = "3 x 9   =   27"
            goedx.Visible = True


        Else
            ' No counter matched, so no counter changes. The cross marks are shown and the same
            ' step can be answered again.
            fout1.Visible = True
            ' foutx is the wrong-answer flag that the next Timer100 tick turns into a fault score
            ' and hides again.
            foutx.Visible = True
            ' Leaving here skips the sound block below, so the right-answer sound never plays
            ' after a wrong press.
            Exit Sub

        End If

        ' This test sits outside the If chain; a wrong press leaves the Sub above, so it runs
        ' after a right press only. The visibility of aan is the sound-on switch.
        If aan.Visible = True Then
            ' The file is loaded from this fixed absolute path, so it has to exist there on the
            ' machine running the program.
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed4.wav"
        End If
    End Sub

    ''' <summary>
    ''' Handles the 8 button with the same counter scheme as the 7 button. The same counter value
    ''' can be listed in more than one button handler; on each click, only the handler of the
    ''' pressed button tests it.
    ''' </summary>
    Private Sub Klik8_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik8.Click
        If lbTel1.Text = "82" Then
            lbTel1.Text = "83"
            Som1.Text = "8"
            goed1.Visible = True

        ElseIf lbTel1.Text = "112" Then
            lbTel1.Text = "113"
            Som1.Text = "8"
            goed1.Visible = True

        ElseIf lbTel2.Text = "58" Then
            lbTel2.Text = "59"
            Som1.Text = "8"
            goed1.Visible = True

        ElseIf lbTel2.Text = "118" Then
            lbTel2.Text = "119"
            Som1.Text = "8"
            goed1.Visible = True

        ElseIf lbTel2.Text = "4" Then
            ' Exercise 2 starts at "1" with lb4 marked "?". At step 4 the answer 2 x 4 = 8 has one
            ' digit, so the counter jumps from 4 to 6 in one press.
            lbTel2.Text = "6"
            lb14.Text = "8"
            Som2.Text = "8"
            goed2.Visible = True
            raadx.Text = "2 x 4   =   8"
            goedx.Visible = True


        ElseIf lbTel2.Text = "20" Then
            lbTel2.Text = "21"
            ' Only the second digit of 28 is checked here, so the counter advances by one; Som2
            ' shows that 8 while lb64 receives the whole product.
            lb64.Text = "28"
            Som2.Text = "8"
            goed2.Visible = True
            raadx.Text = "7 x 4   =   28"
            goedx.Visible = True


        ElseIf lbTel2.Text = "31" Then
            lbTel2.Text = "33"
            lb8.Text = "8"
            Som2.Text = "8"
            goed2.Visible = True
            raadx.Text = "1 x 8   =   8"
            goedx.Visible = True


        ElseIf lbTel2.Text = "47" Then
            lbTel2.Text = "48"
            ' The same cell can be filled from several exercises: lb58 (6 x 8) is written from
            ' lbTel2 at 47, lbTel3 at 113, lbTel5 at 110 and lbTel6 at 116.
            lb58.Text = "48"
            Som2.Text = "8"
            goed2.Visible = True
            raadx.Text = "6 x 8   =   48"
            goedx.Visible = True


        ElseIf lbTel2.Text = "64" Then
            lbTel2.Text = "66"
            lb32.Text = "8"
            Som2.Text = "8"
            goed2.Visible = True
            raadx.Text = "4 x 2   =   8"
            goedx.Visible = True


        ElseIf lbTel2.Text = "80" Then
            lbTel2.Text = "81"
            lb37.Text = "28"
            Som2.Text = "8"
            goed2.Visible = True
            raadx.Text = "4 x 7   =   28"
            goedx.Visible = True


        ElseIf lbTel2.Text = "91" Then
            lbTel2.Text = "93"
            lb71.Text = "8"
            Som2.Text = "8"
            goed2.Visible = True
            raadx.Text = "8 x 1   =   8"
            goedx.Visible = True


        ElseIf lbTel2.Text = "107" Then
            lbTel2.Text = "108"
            lb76.Text = "48"
            Som2.Text = "8"
            goed2.Visible = True
            raadx.Text = "8 x 6   =   48"
            goedx.Visible = True


        ElseIf lbTel3.Text = "17" Then
            lbTel3.Text = "18"
            lb53.Text = "18"
            Som2.Text = "8"
            goed2.Visible = True
            raadx.Text = "6 x 3   =   18"
            goedx.Visible = True


        ElseIf lbTel3.Text = "38" Then
            lbTel3.Text = "39"
            lb26.Text = "18"
            Som2.Text = "8"
            goed2.Visible = True
            raadx.Text = "3 x 6   =   18"
            goedx.Visible = True


        ElseIf lbTel3.Text = "53" Then
            lbTel3.Text = "54"
            lb76.Text = "48"
            Som2.Text = "8"
            goed2.Visible = True
            raadx.Text = "8 x 6   =   48"
            goedx.Visible = True


        ElseIf lbTel3.Text = "77" Then
            lbTel3.Text = "78"
            lb26.Text = "18"
            Som2.Text = "8"
            goed2.Visible = True
            raadx.Text = "3 x 6   =   18"
            goedx.Visible = True


        ElseIf lbTel3.Text = "98" Then
            lbTel3.Text = "99"
            lb53.Text = "18"
            Som2.Text = "8"
            goed2.Visible = True
            raadx.Text = "6 x 3   =   18"
            goedx.Visible = True


        ElseIf lbTel3.Text = "113" Then
            lbTel3.Text = "114"
            lb58.Text = "48"
            Som2.Text = "8"
            goed2.Visible = True
            raadx.Text = "6 x 8   =   48"
            goedx.Visible = True


        ElseIf lbTel4.Text = "55" Then
            lbTel4.Text = "56"
            Som1.Text = "8"
            goed1.Visible = True

        ElseIf lbTel4.Text = "115" Then
            lbTel4.Text = "116"
            Som1.Text = "8"
            goed1.Visible = True

        ElseIf lbTel4.Text = "11" Then
            lbTel4.Text = "12"
            lb37.Text = "28"
            Som2.Text = "8"
            goed2.Visible = True
            raadx.Text = "4 x 7   =   28"
            goedx.Visible = True


        ElseIf lbTel4.Text = "35" Then
            lbTel4.Text = "36"
            lb19.Text = "18"
            Som2.Text = "8"
            goed2.Visible = True
            raadx.Text = "2 x 9   =   18"
            goedx.Visible = True


        ElseIf lbTel4.Text = "71" Then
            lbTel4.Text = "72"
            lb64.Text = "28"
            Som2.Text = "8"
            goed2.Visible = True
            raadx.Text = "7 x 4   =   28"
            goedx.Visible = True


        ElseIf lbTel4.Text = "95" Then
            lbTel4.Text = "96"
            lb82.Text = "18"
            Som2.Text = "8"
            goed2.Visible = True
            raadx.Text = "9 x 2   =   18"
            goedx.Visible = True


        ElseIf lbTel5.Text = "14" Then
            lbTel5.Text = "15"
            lb82.Text = "18"
            Som2.Text = "8"
            goed2.Visible = True
            raadx.Text = "9 x 2   =   18"
            goedx.Visible = True


        ElseIf lbTel5.Text = "17" Then
            lbTel5.Text = "18"
            lb19.Text = "18"
            Som2.Text = "8"
            goed2.Visible = True
            raadx.Text = "2 x 9   =   18"
            goedx.Visible = True


        ElseIf lbTel5.Text = "19" Then
            ' 2 x 4 = 8 is a one-digit answer, so lbTel5 jumps from 19 to 21 in one press.
            lbTel5.Text = "21"
            lb14.Text = "8"
            Som2.Text = "8"
            goed2.Visible = True
            raadx.Text = "2 x 4   =   8"
            goedx.Visible = True


        ElseIf lbTel5.Text = "22" Then
            lbTel5.Text = "24"
            lb32.Text = "8"
            Som2.Text = "8"
            goed2.Visible = True
            raadx.Text = "4 x 2   =   8"
            goedx.Visible = True


        ElseIf lbTel5.Text = "74" Then
            lbTel5.Text = "75"
            lb64.Text = "28"
            Som2.Text = "8"
            goed2.Visible = True
            raadx.Text = "7 x 4   =   28"
            goedx.Visible = True


        ElseIf lbTel5.Text = "77" Then
            lbTel5.Text = "78"
            lb37.Text = "28"
            Som2.Text = "8"
            goed2.Visible = True
            raadx.Text = "4 x 7   =   28"
            goedx.Visible = True


        ElseIf lbTel5.Text = "101" Then
            lbTel5.Text = "102"
            lb19.Text = "18"
            Som2.Text = "8"
            goed2.Visible = True
            raadx.Text = "2 x 9   =   18"
            goedx.Visible = True


        ElseIf lbTel5.Text = "104" Then
            lbTel5.Text = "105"
            lb64.Text = "28"
            Som2.Text = "8"
            goed2.Visible = True
            raadx.Text = "7 x 4   =   28"
            goedx.Visible = True


        ElseIf lbTel5.Text = "110" Then
            lbTel5.Text = "111"
            lb58.Text = "48"
            Som2.Text = "8"
            goed2.Visible = True
            raadx.Text = "6 x 8   =   48"
            goedx.Visible = True


        ElseIf lbTel6.Text = "97" Then
            lbTel6.Text = "98"
            Som1.Text = "8"
            goed1.Visible = True


        ElseIf lbTel6.Text = "8" Then
            lbTel6.Text = "9"
            lb53.Text = "18"
            Som2.Text = "8"
            goed2.Visible = True
            raadx.Text = "6 x 3   =   18"
            goedx.Visible = True


        ElseIf lbTel6.Text = "11" Then
            lbTel6.Text = "12"
            lb26.Text = "18"
            Som2.Text = "8"
            goed2.Visible = True
            raadx.Text = "3 x 6   =   18"
            goedx.Visible = True


        ElseIf lbTel6.Text = "38" Then
            lbTel6.Text = "39"
            lb19.Text = "18"
            Som2.Text = "8"
            goed2.Visible = True
            raadx.Text = "2 x 9   =   18"
            goedx.Visible = True


        ElseIf lbTel6.Text = "41" Then
            lbTel6.Text = "42"
            lb82.Text = "18"
            Som2.Text = "8"
            goed2.Visible = True
            raadx.Text = "9 x 2   =   18"
            goedx.Visible = True


        ElseIf lbTel6.Text = "116" Then
            lbTel6.Text = "117"
            lb58.Text = "48"
            Som2.Text = "8"
            goed2.Visible = True
            raadx.Text = "6 x 8   =   48"
            goedx.Visible = True


        ElseIf lbTel6.Text = "119" Then
            lbTel6.Text = "120"
            lb76.Text = "48"
            Som2.Text = "8"
            goed2.Visible = True
            raadx.Text = "8 x 6   =   48"
            goedx.Visible = True


        ElseIf lbTel7.Text = "44" Then
            lbTel7.Text = "45"
            lb37.Text = "28"
            Som2.Text = "8"
            goed2.Visible = True
            raadx.Text = "4 x 7   =   28"
            goedx.Visible = True


        ElseIf lbTel7.Text = "47" Then
            lbTel7.Text = "48"
            lb64.Text = "28"
            Som2.Text = "8"
            goed2.Visible = True
            raadx.Text = "7 x 4   =   28"
            goedx.Visible = True


        ElseIf lbTel7.Text = "86" Then
            lbTel7.Text = "87"
            lb37.Text = "28"
            Som2.Text = "8"
            goed2.Visible = True
            raadx.Text = "4 x 7   =   28"
            goedx.Visible = True


        ElseIf lbTel7.Text = "89" Then
            lbTel7.Text = "90"
            lb64.Text = "28"
            Som2.Text = "8"
            goed2.Visible = True
            raadx.Text = "7 x 4   =   28"
            goedx.Visible = True


        Else
            ' The wrong-answer path matches the one in the 7 handler: no counter moves, so the
            ' same step waits for another press.
            fout1.Visible = True
            foutx.Visible = True
            Exit Sub

        End If
        ' The sound plays only after a matched branch, and only while aan is visible.
        If aan.Visible = True Then
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed4.wav"
        End If
    End Sub

    ''' <summary>
    ''' Handles the 9 button with the same counter scheme. 3 x 3, 1 x 9 and 9 x 1 move their counter
    ''' on by two because the answer has one digit, while the steps ending 7 x 7 = 49 move on by
    ''' one.
    ''' </summary>
    Private Sub Klik9_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik9.Click
        If lbTel1.Text = "85" Then
            lbTel1.Text = "86"
            Som1.Text = "9"
            goed1.Visible = True


        ElseIf lbTel1.Text = "115" Then
            lbTel1.Text = "116"
            Som1.Text = "9"
            goed1.Visible = True


        ElseIf lbTel3.Text = "7" Then
            ' Exercise 3 starts at "1" with lb3 marked "?". At step 7 the one-digit 3 x 3 = 9 goes
            ' to lb23 ((3 - 1) * 10 + 3) and the counter skips from 7 to 9.
            lbTel3.Text = "9"
            lb23.Text = "9"
            Som2.Text = "9"
            goed2.Visible = True
            raadx.Text = "3 x 3   =   9"
            goedx.Visible = True


        ElseIf lbTel3.Text = "67" Then
            lbTel3.Text = "69"
            lb23.Text = "9"
            Som2.Text = "9"
            goed2.Visible = True
            raadx.Text = "3 x 3   =   9"
            goedx.Visible = True


        ElseIf lbTel4.Text = "58" Then
            lbTel4.Text = "59"
            Som1.Text = "9"
            goed1.Visible = True


        ElseIf lbTel4.Text = "118" Then
            lbTel4.Text = "119"
            Som1.Text = "9"
            goed1.Visible = True


        ElseIf lbTel4.Text = "20" Then
            lbTel4.Text = "21"
            ' Only the 9 of 49 is pressed here, so lbTel4 moves by one. lb67 is the 7 x 7 cell, (7
            ' - 1) * 10 + 7.
            lb67.Text = "49"
            Som2.Text = "9"
            goed2.Visible = True
            raadx.Text = "7 x 7   =   49"
            goedx.Visible = True


        ElseIf lbTel4.Text = "31" Then
            lbTel4.Text = "33"
            lb9.Text = "9"
            Som2.Text = "9"
            goed2.Visible = True
            raadx.Text = "1 x 9   =   9"
            goedx.Visible = True


        ElseIf lbTel4.Text = "80" Then
            lbTel4.Text = "81"
            lb67.Text = "49"
            Som2.Text = "9"
            goed2.Visible = True
            raadx.Text = "7 x 7   =   49"
            goedx.Visible = True


        ElseIf lbTel4.Text = "91" Then
            lbTel4.Text = "93"
            lb81.Text = "9"
            Som2.Text = "9"
            goed2.Visible = True
            raadx.Text = "9 x 1   =   9"
            goedx.Visible = True


        ElseIf lbTel6.Text = "91" Then
            lbTel6.Text = "93"
            lb23.Text = "9"
            Som2.Text = "9"
            goed2.Visible = True
            raadx.Text = "3 x 3   =   9"
            goedx.Visible = True


        ElseIf lbTel7.Text = "13" Then
            lbTel7.Text = "14"
            Som1.Text = "9"
            goed1.Visible = True


        ElseIf lbTel7.Text = "16" Then
            lbTel7.Text = "17"
            Som1.Text = "9"
            goed1.Visible = True


        ElseIf lbTel7.Text = "95" Then
            lbTel7.Text = "96"
            lb67.Text = "49"
            Som2.Text = "9"
            goed2.Visible = True
            raadx.Text = "7 x 7   =   49"
            goedx.Visible = True


        ElseIf lbTel7.Text = "113" Then
            lbTel7.Text = "114"
            lb67.Text = "49"
            Som2.Text = "9"
            goed2.Visible = True
            raadx.Text = "7 x 7   =   49"
            goedx.Visible = True


        Else
            fout1.Visible = True
            foutx.Visible = True
            Exit Sub

        End If
        If aan.Visible = True Then
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed4.wav"
        End If
    End Sub

    ''' <summary>
    ''' The close button is shown together with the author panel so the panel can be dismissed;
    ''' btSluiten_Click hides both again.
    ''' </summary>
    Private Sub mnAuteur_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnAuteur.Click
        btSluiten.Visible = True
        auteurspanel.Visible = True
    End Sub

    Private Sub btSluiten_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSluiten.Click
        btSluiten.Visible = False
        auteurspanel.Visible = False
    End Sub


    ''' <summary>
    ''' Accepts the name only when tbNaam is not empty, matches none of the listed words, and tbFam
    ''' is not empty. Otherwise the name panel stays open and btOK and Raad are shown.
    ''' </summary>
    Private Sub btSluit_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSluit.Click

        ' And evaluates every comparison instead of stopping at the first false one, which costs
        ' nothing here because each test only reads Text. A word is refused only in the spellings
        ' listed, and most words are listed both in lowercase and with a capital first letter.
        If tbNaam.Text <> "" And tbNaam.Text <> "zot" And tbNaam.Text <> "gek" And tbNaam.Text <> "ezel" And tbNaam.Text <> "x" And tbNaam.Text <> "nar" And tbNaam.Text <> "domoor" And tbNaam.Text <> "dommerik" And tbNaam.Text <> "Zot" And tbNaam.Text <> "Gek" And tbNaam.Text <> "Ezel" And tbNaam.Text <> "Nar" And tbNaam.Text <> "Domoor" And tbNaam.Text <> "Dommerik" And tbNaam.Text <> "xxx" And tbNaam.Text <> "clown" And tbNaam.Text <> "Clown" And tbNaam.Text <> "kwibus" And tbNaam.Text <> "Kwibus" And tbNaam.Text <> "aap" And tbNaam.Text <> "Aap" And tbNaam.Text <> "kalf" And tbNaam.Text <> "Kalf" And tbNaam.Text <> "koe" And tbNaam.Text <> "Koe" And tbNaam.Text <> "geit" And tbFam.Text <> "" Then
            ' Hiding the name panel and setting "1+" hands control to Timer100_Tick, which resets
            ' the field and starts exercise 1 on its next tick.
            btSluit.Visible = False
            naampanel.Visible = False
            ' "1+" matches none of the counter values tested by the 7, 8 and 9 buttons, so those
            ' branches do not fire on lbTel1 until it is changed again.
            lbTel1.Text = "1+"
            ' The entered name is shown followed by " !".
            lbEv2.Text = tbNaam.Text & " !"
        Else
            ' Raad and btOK stay visible until btOK_Click hides them; tbNaam and tbFam keep what
            ' was typed.
            btOK.Visible = True
            Raad.Visible = True

        End If
    End Sub

    ''' <summary>
    ''' Clears the refusal message. Focus moves to tbFam only when tbNaam has text; while tbNaam is
    ''' empty, Timer100_Tick pulls focus back to it on every tick.
    ''' </summary>
    Private Sub btOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btOK.Click
        Raad.Visible = False
        btOK.Visible = False
        If tbNaam.Text <> "" Then
            tbFam.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Loads the address held in tbCyrono.Text into the browser control and shows webpanel with its
    ''' close button. webstek_Click does exactly the same from another control.
    ''' </summary>
    Private Sub mnWebstek_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnWebstek.Click
        Cyrono.Navigate(tbCyrono.Text)
        btCyronoStop.Visible = True
        webpanel.Visible = True
    End Sub

    Private Sub webstek_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles webstek.Click
        Cyrono.Navigate(tbCyrono.Text)
        btCyronoStop.Visible = True
        webpanel.Visible = True
    End Sub

    ''' <summary>
    ''' Only hides the panel and its button; nothing is called on the browser control.
    ''' </summary>
    Private Sub btCyronoStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btCyronoStop.Click
        btCyronoStop.Visible = False
        webpanel.Visible = False
    End Sub

    ''' <summary>
    ''' Switches sound off by hiding aan, which the digit handlers test before setting audio.URL.
    ''' The visible pair, btUit with uit, shows the current state.
    ''' </summary>
    Private Sub btAan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btAan.Click
        btUit.Visible = True
        btAan.Visible = False
        uit.Visible = True
        aan.Visible = False
    End Sub

    ''' <summary>
    ''' Reverses all four visibilities of btAan_Click, so aan is visible again and right answers
    ''' play the sound.
    ''' </summary>
    Private Sub btUit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btUit.Click
        btAan.Visible = True
        btUit.Visible = False
        uit.Visible = False
        aan.Visible = True
    End Sub

    ''' <summary>
    ''' Process.Start returns without waiting, so the form keeps running while the started program
    ''' runs.
    ''' </summary>
    Private Sub Rapport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Rapport.Click
        ProcessRapport.Start()
    End Sub

    ''' <summary>
    ''' Polling loop of the form. Each tick, in this order: pin the panels, pull focus to an empty
    ''' name, reset on "1+", start one exercise, book one score marker, then choose the feedback for
    ''' goed2, goed1 or fout1.
    ''' </summary>
    Private Sub Timer100_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer100.Tick
        ' The panels are put back at these fixed positions on every tick, so a position set
        ' anywhere else lasts only until the next tick.
        naampanel.Location = New Point(0, 0)
        evaluatiepanel.Location = New Point(10, 30)
        webpanel.Location = New Point(0, 0)
        auteurspanel.Location = New Point(0, 0)
        ' Calling Focus on every tick keeps tbNaam focused while it is empty, and moves focus back
        ' even if the user clicks elsewhere.
        If tbNaam.Text = "" Then
            tbNaam.Focus()
        End If

        'nieuwe oefening: alles terug op beginwaarde
        If lbTel1.Text = "1+" Or lbTel2.Text = "1+" Or lbTel3.Text = "1+" Or lbTel4.Text = "1+" Or lbTel5.Text = "1+" Or lbTel6.Text = "1+" Or lbTel7.Text = "1+" Then
            ' This reset must run before the start block below, which replaces "1+" with "1"; in
            ' the other order the marker would be gone before the reset saw it. The messages are
            ' built from tbNaam as it is at this moment, so a later change of name does not reach
            ' them until the next reset.
            raad0.Text = "Kijk  naar  het productenveld, " + tbNaam.Text + "."
            raad1.Text = "Fantastisch, " + tbNaam.Text + " !"
            raad2.Text = "Fantastisch, " + tbNaam.Text + " !"
            raad3.Text = "Fout, " + tbNaam.Text + "."
            ' Controls is searched by name, so lb1 to lb100 must all be direct children of
            ' Panel1a. A name that is not found yields Nothing, and setting Text on it throws a
            ' NullReferenceException.
            For i As Integer = 1 To 100
                Panel1a.Controls("lb" & i).Text = ""
                Panel1a.Controls("lb" & i).BackColor = Color.LemonChiffon
            Next
            ' Clearing Som1 and Som2 removes the digits left from the last answer, so the new
            ' exercise starts with empty answer boxes.
            Som1.Text = "" : Som2.Text = "" : Hon1.Text = "" : Hon2.Text = "" : Hon3.Text = ""
            Panel1a1.Visible = True
            Panel1a2.Visible = False
            vraagteken.Visible = False
            Info.Visible = False
            Info1.Visible = False
            Info2.Visible = False
            raad0.Visible = True
            raad1.Visible = False
            raad2.Visible = False
            raad3.Visible = False
            raad4.Visible = False
            raadx.Visible = False
            goed1.Visible = False
            goed2.Visible = False
            fout1.Visible = False
            KlikX.Visible = False
            ' The score labels and the Goed, Fout, Totaal and op fields are zeroed in the same
            ' pass, so a new exercise never shows points from the previous one.
            lbGoed.Text = "0"
            lbFout.Text = "0"
            lbTot.Text = "0"
            lbOp.Text = "0"
            Goed = 0
            Fout = 0
            Totaal = 0
            op = 0
            evaluatiepanel.Visible = False
            picBlij.Visible = False
            picFier.Visible = False
            picSip.Visible = False
        End If

        'oefeningen 1 tot 4: het eerste vakje krijgt het vraagteken; 5 tot 7: de eerste som
        If lbTel1.Text = "1+" Then
            ' Only the first counter in this chain that holds "1+" is started on this tick. If
            ' several hold it, each later tick runs the reset above again before starting the next
            ' one.
            lbTel1.Text = "1"
            titel.Text = "Tellen met sprongen van vijf en van tien"
            ' lb5 is the 1 x 5 cell by the lb((a - 1) * 10 + b) rule. Marking it makes it the
            ' first cell to fill in the counting exercise.
            lb5.Text = "?" : lb5.BackColor = Color.Aqua
        ElseIf lbTel2.Text = "1+" Then
            lbTel2.Text = "1"
            titel.Text = "Tellen met sprongen van vier en van acht"
            lb4.Text = "?" : lb4.BackColor = Color.Aqua
        ElseIf lbTel3.Text = "1+" Then
            lbTel3.Text = "1"
            titel.Text = "Tellen met sprongen van drie en van zes"
            lb3.Text = "?" : lb3.BackColor = Color.Aqua
        ElseIf lbTel4.Text = "1+" Then
            lbTel4.Text = "1"
            titel.Text = "Tellen met sprongen van zeven en van negen"
            lb7.Text = "?" : lb7.BackColor = Color.Aqua
        ElseIf lbTel5.Text = "1+" Then
            lbTel5.Text = "1"
            titel.Text = "De maaltafels van 2, 4 en 8 plus de omkeringen"
            ' Exercises 5 to 7 place the vraagteken control at fixed coordinates instead of
            ' marking a cell, and state the first question in Info1.
            vraagteken.Location = New Point(91, 134) : vraagteken.Visible = True
            Info1.Text = "3 x 2   =    ?" : Info1.Visible = True
        ElseIf lbTel6.Text = "1+" Then
            lbTel6.Text = "1"
            titel.Text = "De maaltafels van 3, 6 en 9 plus de omkeringen"
            vraagteken.Location = New Point(134, 91) : vraagteken.Visible = True
            Info1.Text = "2 x 3   =    ?" : Info1.Visible = True
        ElseIf lbTel7.Text = "1+" Then
            lbTel7.Text = "1"
            titel.Text = "De maaltafels van 5, 10 en 7 plus de omkeringen"
            vraagteken.Location = New Point(439, 91) : vraagteken.Visible = True
            Info1.Text = "  2 x 10   =    ?" : Info1.Visible = True
        End If

        'score
        If goedx.Visible = True Then
            ' Hiding goedx before scoring makes each right answer count once; if it stayed
            ' visible, every tick would score it again. If both flags are visible, goedx is booked
            ' first and foutx waits for the next tick.
            goedx.Visible = False
            lbGoed.Text = GoedScore()
            lbTot.Text = TotaalScore()
            lbOp.Text = OpScore()
        ElseIf foutx.Visible = True Then
            ' A wrong press also removes the praise and the first-digit check mark, so a correct
            ' first digit followed by a wrong second one leaves no praise on screen.
            foutx.Visible = False
            raad1.Visible = False
            raad2.Visible = False
            goed1.Visible = False
            lbFout.Text = FoutScore()
            lbTot.Text = TotaalScore()
            lbOp.Text = OpScore()
        End If

        'goed2: het getal is af; Timer2400 toont het volgende. goed1: eerste cijfer juist; Timer1200 ruimt op
        If goed2.Visible = True Then
            ' A finished product hides the prompt and error texts and shows raad2, raadx and
            ' KlikX. This branch runs on every tick while goed2 stays visible, so each of those
            ' ticks sets Timer2400.Enabled to True again.
            raad0.Visible = False
            raad1.Visible = False
            raad3.Visible = False
            fout1.Visible = False
            raad2.Visible = True
            raadx.Visible = True
            KlikX.Visible = True
            Timer2400.Enabled = True
        ElseIf goed1.Visible = True Then
            ' A correct first digit shows raad1 and enables Timer1200, while the product line
            ' raadx stays hidden.
            raad0.Visible = False
            raad3.Visible = False
            fout1.Visible = False
            raad1.Visible = True
            Timer1200.Enabled = True
        ElseIf fout1.Visible = True Then
            ' fout1 only selects the message here; it stays visible until a later right answer
            ' hides it in one of the branches above or a reset clears it.
            raad0.Visible = False
            raad3.Visible = True
        Else
            ' With no marker visible, the starting prompt raad0 is shown again.
            raad0.Visible = True
        End If
    End Sub

End Class
