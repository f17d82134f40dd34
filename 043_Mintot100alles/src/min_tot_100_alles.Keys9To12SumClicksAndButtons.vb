' Handles the clicks of the form's answer keys 9 to 12, its twenty equation labels, and its menu
' and panel buttons, keeping all state in Label controls rather than variables. The key handlers
' read the progress counters lbTel2 to lbTel10 and step the first one whose text matches a listed
' state. They write the pressed digit into t0 or e0, then show goed or fout controls. The equation
' labels read lbTel12 to decide which subtraction a clicked label turns into. mn_Click and btSluit
' write the "1+" starting state into the counters, while the other handlers here only advance
' counters from the values they find.
Partial Public Class min_tot_100_alles
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handles key 9 with one ElseIf chain over several counter labels, and only the first matching
    ''' branch runs. If two counters held matching values at once, the one tested earlier takes the
    ''' key: lbTel2 before lbTel3, and so on. Branches that append a trailing "-" to a plain number
    ''' write 9 into t0. Branches that start from a state ending in "-" write 9 into e0 and move the
    ''' counter to the next plain number. Every accepted branch shows goedx plus one of goed1a,
    ''' goed2a or goed3a.
    ''' </summary>
    Private Sub Klik9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik9.Click
        If lbTel2.Text = "2" Then
            lbTel2.Text = "2-"
            t0.Text = "9"
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "12" Then
            lbTel2.Text = "12-"
            t0.Text = "9"
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "13" Then
            lbTel2.Text = "13-"
            t0.Text = "9"
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "7-" Then
            lbTel2.Text = "8"
            e0.Text = "9"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "12-" Then
            lbTel2.Text = "13"
            e0.Text = "9"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "2-" Then
            lbTel3.Text = "3"
            e0.Text = "9"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "9-" Then
            lbTel3.Text = "10"
            e0.Text = "9"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "20-" Then
            lbTel3.Text = "21"
            e0.Text = "9"
            goed3a.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "1" Then
            lbTel4.Text = "1-"
            t0.Text = "9"
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "8" Then
            lbTel4.Text = "8-"
            t0.Text = "9"
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "1" Then
            lbTel5.Text = "1-"
            t0.Text = "9"
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "9" Then
            lbTel5.Text = "9-"
            t0.Text = "9"
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "13" Then
            lbTel5.Text = "13-"
            t0.Text = "9"
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel8.Text = "9-" Then
            lbTel8.Text = "10"
            e0.Text = "9"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel8.Text = "15-" Then
            lbTel8.Text = "16"
            e0.Text = "9"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel8.Text = "17-" Then
            lbTel8.Text = "18"
            e0.Text = "9"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel8.Text = "18-" Then
            lbTel8.Text = "19"
            e0.Text = "9"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel9.Text = "6-" Then
            lbTel9.Text = "7"
            e0.Text = "9"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel9.Text = "9-" Then
            lbTel9.Text = "10"
            e0.Text = "9"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel9.Text = "13-" Then
            lbTel9.Text = "14"
            e0.Text = "9"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel9.Text = "14-" Then
            lbTel9.Text = "15"
            e0.Text = "9"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel10.Text = "27" Then
            lbTel10.Text = "28"
            goed3a.Visible = True
            goedx.Visible = True

        Else
            fout1a.Visible = True
            foutx.Visible = True

        End If

    End Sub


    ''' <summary>
    ''' Key 10 reacts only to lbTel9, stepping it up by one, for example "19" to "20". Every
    ''' accepted branch shows goed3a with goedx and writes neither t0 nor e0.
    ''' </summary>
    Private Sub klik10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles klik10.Click
        If lbTel9.Text = "7" Then
            lbTel9.Text = "8"
            goed3a.Visible = True
            goedx.Visible = True

        ElseIf lbTel9.Text = "9" Then
            lbTel9.Text = "10"
            goed3a.Visible = True
            goedx.Visible = True

        ElseIf lbTel9.Text = "11+" Then
            lbTel9.Text = "12"
            goed3a.Visible = True
            goedx.Visible = True

        ElseIf lbTel9.Text = "12" Then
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
            lbTel9.Text = "40"
            goed3a.Visible = True
            goedx.Visible = True

        ElseIf lbTel9.Text = "40" Then
            lbTel9.Text = "41"
            goed3a.Visible = True
            goedx.Visible = True

        Else
            fout1a.Visible = True
            foutx.Visible = True

        End If

    End Sub
    

    ''' <summary>
    ''' Key 11 has no accepting state: each click shows fout1 and foutx whatever the counters hold.
    ''' These are fout1, not the fout1a shown by keys 9 and 10.
    ''' </summary>
    Private Sub klik11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles klik11.Click
        fout1.Visible = True
        foutx.Visible = True

    End Sub

    ''' <summary>
    ''' Same as key 11: every click shows fout1 and foutx and changes no counter.
    ''' </summary>
    Private Sub klik12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles klik12.Click
        fout1.Visible = True
        foutx.Visible = True

    End Sub


    ''' <summary>
    ''' lb1 to lb20 all work the same way. A label accepts exactly two of the lbTel12 values 1 to 6,
    ''' each with its own subtraction. Across all twenty labels the results are: 1 gives 23, 2 gives
    ''' 32, 3 gives 56, 4 gives 45, 5 gives 54 and 6 gives 65. An accepted click rewrites the label
    ''' text, turns it Aqua with red text, and shows goed3 with goedx.
    ''' </summary>
    Private Sub lb1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb1.Click

        ' This check comes first and looks only at the label's own text. Once the label shows one
        ' of its two equations, a further click shows raadx instead of counting again, whatever
        ' lbTel12 holds by then.
        If lb1.Text = "73-50  =  23" Or lb1.Text = "85-20  =  65" Then
            raadx.Visible = True

        ElseIf lbTel12.Text = "1" Then
            lb1.Text = "73-50  =  23"
            lb1.BackColor = System.Drawing.Color.Aqua
            lb1.ForeColor = System.Drawing.Color.Red
            goed3.Visible = True
            goedx.Visible = True

        ElseIf lbTel12.Text = "6" Then
            lb1.Text = "85-20  =  65"
            lb1.BackColor = System.Drawing.Color.Aqua
            lb1.ForeColor = System.Drawing.Color.Red
            goed3.Visible = True
            goedx.Visible = True

        Else
            fout1.Visible = True
            foutx.Visible = True

        End If

    End Sub


    ''' <summary>
    ''' lb2 answers values 2 and 5: 40 minus 8 is 32 and 60 minus 6 is 54.
    ''' </summary>
    Private Sub lb2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb2.Click

        If lb2.Text = "40-8  =  32" Or lb2.Text = "60-6  =  54" Then
            raadx.Visible = True

        ElseIf lbTel12.Text = "2" Then
            lb2.Text = "40-8  =  32"
            lb2.BackColor = System.Drawing.Color.Aqua
            lb2.ForeColor = System.Drawing.Color.Red
            goed3.Visible = True
            goedx.Visible = True

        ElseIf lbTel12.Text = "5" Then
            lb2.Text = "60-6  =  54"
            lb2.BackColor = System.Drawing.Color.Aqua
            lb2.ForeColor = System.Drawing.Color.Red
            goed3.Visible = True
            goedx.Visible = True

        Else
            fout1.Visible = True
            foutx.Visible = True

        End If

    End Sub

    ''' <summary>
    ''' lb3 is one of eight labels accepting value 3: lb3, lb8, lb10, lb11, lb14, lb17, lb18 and
    ''' lb19. It is also one of six accepting value 4.
    ''' </summary>
    Private Sub lb3_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb3.Click

        If lb3.Text = "59-3  =  56" Or lb3.Text = "50-5  =  45" Then
            raadx.Visible = True

        ElseIf lbTel12.Text = "3" Then
            lb3.Text = "59-3  =  56"
            lb3.BackColor = System.Drawing.Color.Aqua
            lb3.ForeColor = System.Drawing.Color.Red
            goed3.Visible = True
            goedx.Visible = True

        ElseIf lbTel12.Text = "4" Then
            lb3.Text = "50-5  =  45"
            lb3.BackColor = System.Drawing.Color.Aqua
            lb3.ForeColor = System.Drawing.Color.Red
            goed3.Visible = True
            goedx.Visible = True

        Else
            fout1.Visible = True
            foutx.Visible = True

        End If

    End Sub

    ''' <summary>
    ''' lb4 takes the same two values as lb1 (1 and 6) with different subtractions that reach the
    ''' same results, 23 and 65.
    ''' </summary>
    Private Sub lb4_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb4.Click

        If lb4.Text = "30-7  =  23" Or lb4.Text = "93-28  =  65" Then
            raadx.Visible = True

        ElseIf lbTel12.Text = "1" Then
            lb4.Text = "30-7  =  23"
            lb4.BackColor = System.Drawing.Color.Aqua
            lb4.ForeColor = System.Drawing.Color.Red
            goed3.Visible = True
            goedx.Visible = True

        ElseIf lbTel12.Text = "6" Then
            lb4.Text = "93-28  =  65"
            lb4.BackColor = System.Drawing.Color.Aqua
            lb4.ForeColor = System.Drawing.Color.Red
            goed3.Visible = True
            goedx.Visible = True

        Else
            fout1.Visible = True
            foutx.Visible = True

        End If

    End Sub

    ''' <summary>
    ''' lb5 answers values 1 and 5: 27 minus 4 is 23 and 56 minus 2 is 54.
    ''' </summary>
    Private Sub lb5_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb5.Click

        If lb5.Text = "27-4  =  23" Or lb5.Text = "56-2  =  54" Then
            raadx.Visible = True

        ElseIf lbTel12.Text = "1" Then
            lb5.Text = "27-4  =  23"
            lb5.BackColor = System.Drawing.Color.Aqua
            lb5.ForeColor = System.Drawing.Color.Red
            goed3.Visible = True
            goedx.Visible = True

        ElseIf lbTel12.Text = "5" Then
            lb5.Text = "56-2  =  54"
            lb5.BackColor = System.Drawing.Color.Aqua
            lb5.ForeColor = System.Drawing.Color.Red
            goed3.Visible = True
            goedx.Visible = True

        Else
            fout1.Visible = True
            foutx.Visible = True

        End If

    End Sub

    Private Sub lb6_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb6.Click

        If lb6.Text = "37-5  =  32" Or lb6.Text = "62-8  =  54" Then
            raadx.Visible = True

        ElseIf lbTel12.Text = "2" Then
            lb6.Text = "37-5  =  32"
            lb6.BackColor = System.Drawing.Color.Aqua
            lb6.ForeColor = System.Drawing.Color.Red
            goed3.Visible = True
            goedx.Visible = True

        ElseIf lbTel12.Text = "5" Then
            lb6.Text = "62-8  =  54"
            lb6.BackColor = System.Drawing.Color.Aqua
            lb6.ForeColor = System.Drawing.Color.Red
            goed3.Visible = True
            goedx.Visible = True

        Else
            fout1.Visible = True
            foutx.Visible = True

        End If

    End Sub

    Private Sub lb7_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb7.Click

        If lb7.Text = "41-9  =  32" Or lb7.Text = "49-4  =  45" Then
            raadx.Visible = True

        ElseIf lbTel12.Text = "2" Then
            lb7.Text = "41-9  =  32"
            lb7.BackColor = System.Drawing.Color.Aqua
            lb7.ForeColor = System.Drawing.Color.Red
            goed3.Visible = True
            goedx.Visible = True

        ElseIf lbTel12.Text = "4" Then
            lb7.Text = "49-4  =  45"
            lb7.BackColor = System.Drawing.Color.Aqua
            lb7.ForeColor = System.Drawing.Color.Red
            goed3.Visible = True
            goedx.Visible = True

        Else
            fout1.Visible = True
            foutx.Visible = True

        End If

    End Sub

    Private Sub lb8_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb8.Click

        If lb8.Text = "63-7  =  56" Or lb8.Text = "71-6  =  65" Then
            raadx.Visible = True

        ElseIf lbTel12.Text = "3" Then
            lb8.Text = "63-7  =  56"
            lb8.BackColor = System.Drawing.Color.Aqua
            lb8.ForeColor = System.Drawing.Color.Red
            goed3.Visible = True
            goedx.Visible = True

        ElseIf lbTel12.Text = "6" Then
            lb8.Text = "71-6  =  65"
            lb8.BackColor = System.Drawing.Color.Aqua
            lb8.ForeColor = System.Drawing.Color.Red
            goed3.Visible = True
            goedx.Visible = True

        Else
            fout1.Visible = True
            foutx.Visible = True

        End If

    End Sub

    ''' <summary>
    ''' lb9 answers values 1 and 5 with 32-9 and 84-30.
    ''' </summary>
    Private Sub lb9_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb9.Click

        If lb9.Text = "32-9  =  23" Or lb9.Text = "84-30  =  54" Then
            raadx.Visible = True

        ElseIf lbTel12.Text = "1" Then
            lb9.Text = "32-9  =  23"
            lb9.BackColor = System.Drawing.Color.Aqua
            lb9.ForeColor = System.Drawing.Color.Red
            goed3.Visible = True
            goedx.Visible = True

        ElseIf lbTel12.Text = "5" Then
            lb9.Text = "84-30  =  54"
            lb9.BackColor = System.Drawing.Color.Aqua
            lb9.ForeColor = System.Drawing.Color.Red
            goed3.Visible = True
            goedx.Visible = True

        Else
            fout1.Visible = True
            foutx.Visible = True

        End If

    End Sub

    Private Sub lb10_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb10.Click

        If lb10.Text = "83-27  =  56" Or lb10.Text = "53-8  =  45" Then
            raadx.Visible = True

        ElseIf lbTel12.Text = "3" Then
            lb10.Text = "83-27  =  56"
            lb10.BackColor = System.Drawing.Color.Aqua
            lb10.ForeColor = System.Drawing.Color.Red
            goed3.Visible = True
            goedx.Visible = True

        ElseIf lbTel12.Text = "4" Then
            lb10.Text = "53-8  =  45"
            lb10.BackColor = System.Drawing.Color.Aqua
            lb10.ForeColor = System.Drawing.Color.Red
            goed3.Visible = True
            goedx.Visible = True

        Else
            fout1.Visible = True
            foutx.Visible = True

        End If

    End Sub

    ''' <summary>
    ''' lb11 answers values 3 and 6: 96 minus 40 is 56 and 88 minus 23 is 65.
    ''' </summary>
    Private Sub lb11_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb11.Click

        If lb11.Text = "96-40  =  56" Or lb11.Text = "88-23  =  65" Then
            raadx.Visible = True

        ElseIf lbTel12.Text = "3" Then
            lb11.Text = "96-40  =  56"
            lb11.BackColor = System.Drawing.Color.Aqua
            lb11.ForeColor = System.Drawing.Color.Red
            goed3.Visible = True
            goedx.Visible = True

        ElseIf lbTel12.Text = "6" Then
            lb11.Text = "88-23  =  65"
            lb11.BackColor = System.Drawing.Color.Aqua
            lb11.ForeColor = System.Drawing.Color.Red
            goed3.Visible = True
            goedx.Visible = True

        Else
            fout1.Visible = True
            foutx.Visible = True

        End If

    End Sub

    Private Sub lb12_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb12.Click

        If lb12.Text = "51-28  =  23" Or lb12.Text = "97-43  =  54" Then
            raadx.Visible = True

        ElseIf lbTel12.Text = "1" Then
            lb12.Text = "51-28  =  23"
            lb12.BackColor = System.Drawing.Color.Aqua
            lb12.ForeColor = System.Drawing.Color.Red
            goed3.Visible = True
            goedx.Visible = True

        ElseIf lbTel12.Text = "5" Then
            lb12.Text = "97-43  =  54"
            lb12.BackColor = System.Drawing.Color.Aqua
            lb12.ForeColor = System.Drawing.Color.Red
            goed3.Visible = True
            goedx.Visible = True

        Else
            fout1.Visible = True
            foutx.Visible = True

        End If

    End Sub

    Private Sub lb13_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb13.Click

        If lb13.Text = "82-50  =  32" Or lb13.Text = "83-29  =  54" Then
            raadx.Visible = True

        ElseIf lbTel12.Text = "2" Then
            lb13.Text = "82-50  =  32"
            lb13.BackColor = System.Drawing.Color.Aqua
            lb13.ForeColor = System.Drawing.Color.Red
            goed3.Visible = True
            goedx.Visible = True

        ElseIf lbTel12.Text = "5" Then
            lb13.Text = "83-29  =  54"
            lb13.BackColor = System.Drawing.Color.Aqua
            lb13.ForeColor = System.Drawing.Color.Red
            goed3.Visible = True
            goedx.Visible = True

        Else
            fout1.Visible = True
            foutx.Visible = True

        End If

    End Sub

    Private Sub lb14_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb14.Click

        If lb14.Text = "79-23  =  56" Or lb14.Text = "98-53  =  45" Then
            raadx.Visible = True

        ElseIf lbTel12.Text = "3" Then
            lb14.Text = "79-23  =  56"
            lb14.BackColor = System.Drawing.Color.Aqua
            lb14.ForeColor = System.Drawing.Color.Red
            goed3.Visible = True
            goedx.Visible = True

        ElseIf lbTel12.Text = "4" Then
            lb14.Text = "98-53  =  45"
            lb14.BackColor = System.Drawing.Color.Aqua
            lb14.ForeColor = System.Drawing.Color.Red
            goed3.Visible = True
            goedx.Visible = True

        Else
            fout1.Visible = True
            foutx.Visible = True

        End If

    End Sub

    Private Sub lb15_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb15.Click

        If lb15.Text = "68-45  =  23" Or lb15.Text = "68-3  =  65" Then
            raadx.Visible = True

        ElseIf lbTel12.Text = "1" Then
            lb15.Text = "68-45  =  23"
            lb15.BackColor = System.Drawing.Color.Aqua
            lb15.ForeColor = System.Drawing.Color.Red
            goed3.Visible = True
            goedx.Visible = True

        ElseIf lbTel12.Text = "6" Then
            lb15.Text = "68-3  =  65"
            lb15.BackColor = System.Drawing.Color.Aqua
            lb15.ForeColor = System.Drawing.Color.Red
            goed3.Visible = True
            goedx.Visible = True

        Else
            fout1.Visible = True
            foutx.Visible = True

        End If

    End Sub

    Private Sub lb16_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb16.Click

        If lb16.Text = "75-43  =  32" Or lb16.Text = "82-37  =  45" Then
            raadx.Visible = True

        ElseIf lbTel12.Text = "2" Then
            lb16.Text = "75-43  =  32"
            lb16.BackColor = System.Drawing.Color.Aqua
            lb16.ForeColor = System.Drawing.Color.Red
            goed3.Visible = True
            goedx.Visible = True

        ElseIf lbTel12.Text = "4" Then
            lb16.Text = "82-37  =  45"
            lb16.BackColor = System.Drawing.Color.Aqua
            lb16.ForeColor = System.Drawing.Color.Red
            goed3.Visible = True
            goedx.Visible = True

        Else
            fout1.Visible = True
            foutx.Visible = True

        End If

    End Sub

    Private Sub lb17_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb17.Click

        If lb17.Text = "60-4  =  56" Or lb17.Text = "70-5  =  65" Then
            raadx.Visible = True

        ElseIf lbTel12.Text = "3" Then
            lb17.Text = "60-4  =  56"
            lb17.BackColor = System.Drawing.Color.Aqua
            lb17.ForeColor = System.Drawing.Color.Red
            goed3.Visible = True
            goedx.Visible = True

        ElseIf lbTel12.Text = "6" Then
            lb17.Text = "70-5  =  65"
            lb17.BackColor = System.Drawing.Color.Aqua
            lb17.ForeColor = System.Drawing.Color.Red
            goed3.Visible = True
            goedx.Visible = True

        Else
            fout1.Visible = True
            foutx.Visible = True

        End If

    End Sub

    ''' <summary>
    ''' lb18 takes the same pair of values as lb17 and lb11 (3 and 6), each with its own
    ''' subtractions.
    ''' </summary>
    Private Sub lb18_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb18.Click

        If lb18.Text = "72-16  =  56" Or lb18.Text = "97-32  =  65" Then
            raadx.Visible = True

        ElseIf lbTel12.Text = "3" Then
            lb18.Text = "72-16  =  56"
            lb18.BackColor = System.Drawing.Color.Aqua
            lb18.ForeColor = System.Drawing.Color.Red
            goed3.Visible = True
            goedx.Visible = True

        ElseIf lbTel12.Text = "6" Then
            lb18.Text = "97-32  =  65"
            lb18.BackColor = System.Drawing.Color.Aqua
            lb18.ForeColor = System.Drawing.Color.Red
            goed3.Visible = True
            goedx.Visible = True

        Else
            fout1.Visible = True
            foutx.Visible = True

        End If

    End Sub

    Private Sub lb19_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb19.Click

        If lb19.Text = "90-34  =  56" Or lb19.Text = "70-25  =  45" Then
            raadx.Visible = True

        ElseIf lbTel12.Text = "3" Then
            lb19.Text = "90-34  =  56"
            lb19.BackColor = System.Drawing.Color.Aqua
            lb19.ForeColor = System.Drawing.Color.Red
            goed3.Visible = True
            goedx.Visible = True

        ElseIf lbTel12.Text = "4" Then
            lb19.Text = "70-25  =  45"
            lb19.BackColor = System.Drawing.Color.Aqua
            lb19.ForeColor = System.Drawing.Color.Red
            goed3.Visible = True
            goedx.Visible = True

        Else
            fout1.Visible = True
            foutx.Visible = True

        End If

    End Sub

    ''' <summary>
    ''' lb20 answers values 2 and 6. As in every label handler, the first check reads only this
    ''' label's text, so lb4 showing the same 93-28 text does not affect lb20.
    ''' </summary>
    Private Sub lb20_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb20.Click

        If lb20.Text = "91-59  =  32" Or lb20.Text = "93-28  =  65" Then
            raadx.Visible = True

        ElseIf lbTel12.Text = "2" Then
            lb20.Text = "91-59  =  32"
            lb20.BackColor = System.Drawing.Color.Aqua
            lb20.ForeColor = System.Drawing.Color.Red
            goed3.Visible = True
            goedx.Visible = True

        ElseIf lbTel12.Text = "6" Then
            lb20.Text = "93-28  =  65"
            lb20.BackColor = System.Drawing.Color.Aqua
            lb20.ForeColor = System.Drawing.Color.Red
            goed3.Visible = True
            goedx.Visible = True

        Else
            fout1.Visible = True
            foutx.Visible = True

        End If

    End Sub
    ''' <summary>
    ''' Shows the author panel with its close button. btSluiten hides both again, so in these two
    ''' handlers the pair always changes together.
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
    ''' Accepts the entry only when tbNaam is not empty, tbNaam is none of the listed words, and
    ''' tbFam is not empty. On success the name panel and its button are hidden.
    ''' </summary>
    Private Sub btSluit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSluit.Click
        ' Each listed word is compared with the whole text, so a name that merely contains one of
        ' them passes. Lower-case and capitalised forms appear as separate entries. VB's And
        ' evaluates every comparison even after one has failed.
        If tbNaam.Text <> "" And
            tbNaam.Text <> "zot" And
            tbNaam.Text <> "gek" And
            tbNaam.Text <> "ezel" And
            tbNaam.Text <> "x" And
            tbNaam.Text <> "nar" And
            tbNaam.Text <> "domoor" And
            tbNaam.Text <> "dommerik" And
            tbNaam.Text <> "Zot" And
            tbNaam.Text <> "Gek" And
            tbNaam.Text <> "Ezel" And
            tbNaam.Text <> "Nar" And
            tbNaam.Text <> "Domoor" And
            tbNaam.Text <> "Dommerik" And
            tbNaam.Text <> "xxx" And
            tbNaam.Text <> "clown" And
            tbNaam.Text <> "Clown" And
            tbNaam.Text <> "kwibus" And
            tbNaam.Text <> "Kwibus" And
            tbNaam.Text <> "aap" And
            tbNaam.Text <> "Aap" And
            tbNaam.Text <> "kalf" And
            tbNaam.Text <> "Kalf" And
            tbNaam.Text <> "koe" And
            tbNaam.Text <> "Koe" And
            tbNaam.Text <> "geit" And
            tbFam.Text <> "" Then
            btSluit.Visible = False
            naampanel.Visible = False
            ' Unlike mn_Click, only lbTel1 is set to "1+" here; the other counters keep whatever
            ' they held.
            lbTel1.Text = "1+"
            ' The accepted first name, followed by " !", is copied into lbEv2.
            lbEv2.Text = tbNaam.Text + " !"
        Else
            ' Rejected input keeps the name panel open and shows Raad with btOK, which btOK_Click
            ' hides again.
            btOK.Visible = True
            Raad.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Closes that message. When tbNaam holds any text, focus moves on to tbFam; with an empty
    ''' tbNaam, focus stays where it was.
    ''' </summary>
    Private Sub btOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btOK.Click
        Raad.Visible = False
        btOK.Visible = False
        If tbNaam.Text <> "" Then
            tbFam.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Both the menu item and the webstek control open the web panel. The address is read from
    ''' tbCyrono's text at the moment of the click, so editing that box changes where Cyrono goes
    ''' next time.
    ''' </summary>
    Private Sub mnWebstek_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnWebstek.Click, webstek.Click
        Cyrono.Navigate(tbCyrono.Text)
        btCyronoStop.Visible = True
        webpanel.Visible = True
    End Sub

    ''' <summary>
    ''' Only hides the panel and its button; Cyrono itself is not touched here.
    ''' </summary>
    Private Sub btCyronoStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btCyronoStop.Click
        btCyronoStop.Visible = False
        webpanel.Visible = False
    End Sub

    ''' <summary>
    ''' btAan and btUit swap visibility together with aan and uit, so after either handler exactly
    ''' one member of each pair is visible.
    ''' </summary>
    Private Sub btAan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btAan.Click
        btUit.Visible = True
        btAan.Visible = False
        uit.Visible = True
        aan.Visible = False
    End Sub

    Private Sub btUit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btUit.Click
        btAan.Visible = True
        btUit.Visible = False
        uit.Visible = False
        aan.Visible = True
    End Sub

    ''' <summary>
    ''' Starts the ProcessRapport Process component with whatever start settings it holds on the
    ''' form.
    ''' </summary>
    Private Sub Rapport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Rapport.Click
        ProcessRapport.Start()
    End Sub

    ''' <summary>
    ''' Menu item N sets its counter lbTelN to "1+", which Timer100 reads as the start of exercise
    ''' N, and the other counters to "0".
    ''' </summary>
    Private Sub mn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mn1.Click, mn2.Click, mn3.Click, mn4.Click, mn5.Click, mn6.Click, mn7.Click, mn8.Click, mn9.Click, mn10.Click, mn11.Click, mn12.Click
        ' The two arrays are built in matching order, so index i pairs mn(i+1) with lbTel(i+1). A
        ' new menu item needs an entry at the same position in both arrays, a Handles clause, and
        ' a matching loop bound.
        Dim menu() As ToolStripMenuItem = {mn1, mn2, mn3, mn4, mn5, mn6, mn7, mn8, mn9, mn10, mn11, mn12}
        Dim tellers() As Label = {lbTel1, lbTel2, lbTel3, lbTel4, lbTel5, lbTel6, lbTel7, lbTel8, lbTel9, lbTel10, lbTel11, lbTel12}
        For i As Integer = 0 To 11
            ' The sender is compared by reference with each menu item, so exactly one position
            ' matches. The loop bound 11 is the last index of both twelve-element arrays.
            tellers(i).Text = If(menu(i) Is sender, "1+", "0")
        Next
    End Sub

    ''' <summary>
    ''' Both the menu item and btStop run the End statement, which terminates the whole program at
    ''' once.
    ''' </summary>
    Private Sub mnStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnStop.Click, btStop.Click
        End
    End Sub
End Class
