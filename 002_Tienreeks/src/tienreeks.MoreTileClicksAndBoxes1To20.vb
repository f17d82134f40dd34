' Checks a pupil's answers in a two-part exercise on the tienreeks form, using two text counters
' held in labels. Clicking one of the tiles lb3a to lb10a is judged against the step counter in
' lbTel3: each tile accepts a few fixed counter values, and on a match it advances the counter,
' shows its digit and makes goed1a or goed2a plus goedx visible, otherwise fout1a and foutx
' appear. The boxes tb1 to tb20 are judged against lbTel7 in the same way as the user types, so
' box n only responds while lbTel7 reads n and the boxes must be answered in order. A wrong box
' answer is cleared, painted SkyBlue and its expected value is put in getal, while a right one
' turns LemonChiffon and moves lbTel7 on by one.
Imports System.Data.SqlServerCe

Partial Public Class tienreeks
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each tile handler compares lbTel3.Text as a string, so only exact texts such as "7" match,
    ''' not "07" or " 7". lb3a is right at four steps: with the counter at 7, a click turns it to 8,
    ''' writes 3 on the tile and shows the goed1a and goedx marks. The same tile can be right
    ''' several times, because only the counter decides.
    ''' </summary>
    Private Sub lb3a_Click_1(sender As Object, e As EventArgs) Handles lb3a.Click
        If lbTel3.Text = "7" Then
            lbTel3.Text = "8"
            lb3a.Text = "3"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "11" Then
            lbTel3.Text = "12"
            lb3a.Text = "3"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "19" Then
            lbTel3.Text = "20"
            lb3a.Text = "3"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "28" Then
            lbTel3.Text = "29"
            lb3a.Text = "3"
            goed2a.Visible = True
            goedx.Visible = True
        Else
            fout1a.Visible = True
            foutx.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' lb4a is the right tile at counters 2, 15 and 25, and each of them advances lbTel3 by one; at
    ''' 2 it shows goed2a, and at the later steps goed1a.
    ''' </summary>
    Private Sub lb4a_Click_1(sender As Object, e As EventArgs) Handles lb4a.Click
        If lbTel3.Text = "2" Then
            lbTel3.Text = "3"
            lb4a.Text = "4"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "15" Then
            lbTel3.Text = "16"
            lb4a.Text = "4"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "25" Then
            lbTel3.Text = "26"
            lb4a.Text = "4"
            goed1a.Visible = True
            goedx.Visible = True
        Else
            fout1a.Visible = True
            foutx.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' lb5a is right at counters 8, 17 and 22; for example, with lbTel3 at 17 a click sets it to 18
    ''' and writes 5 on the tile.
    ''' </summary>
    Private Sub lb5a_Click_1(sender As Object, e As EventArgs) Handles lb5a.Click
        If lbTel3.Text = "8" Then
            lbTel3.Text = "9"
            lb5a.Text = "5"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "17" Then
            lbTel3.Text = "18"
            lb5a.Text = "5"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "22" Then
            lbTel3.Text = "23"
            lb5a.Text = "5"
            goed2a.Visible = True
            goedx.Visible = True
        Else
            fout1a.Visible = True
            foutx.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' lb6a is right at counters 3 and 12, and it also takes the non-numeric state "30-".
    ''' </summary>
    Private Sub lb6a_Click_1(sender As Object, e As EventArgs) Handles lb6a.Click
        If lbTel3.Text = "3" Then
            lbTel3.Text = "4"
            lb6a.Text = "6"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "12" Then
            lbTel3.Text = "13"
            lb6a.Text = "6"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "30-" Then
            lbTel3.Text = "30"
            lb6a.Text = "6"
            goed2a.Visible = True
            goedx.Visible = True
        Else
            fout1a.Visible = True
            foutx.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' lb7a is right at counters 9, 20 and 24; at 9 the counter becomes the two-character "10",
    ''' which lb9a then expects.
    ''' </summary>
    Private Sub lb7a_Click_1(sender As Object, e As EventArgs) Handles lb7a.Click
        If lbTel3.Text = "9" Then
            lbTel3.Text = "10"
            lb7a.Text = "7"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "20" Then
            lbTel3.Text = "21"
            lb7a.Text = "7"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "24" Then
            lbTel3.Text = "25"
            lb7a.Text = "7"
            goed2a.Visible = True
            goedx.Visible = True
        Else
            fout1a.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' lb8a is right at counters 4, 16 and 29.
    ''' </summary>
    Private Sub lb8a_Click_1(sender As Object, e As EventArgs) Handles lb8a.Click
        If lbTel3.Text = "4" Then
            lbTel3.Text = "5"
            lb8a.Text = "8"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "16" Then
            lbTel3.Text = "17"
            lb8a.Text = "8"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "29" Then
            lbTel3.Text = "30-"
            lb8a.Text = "8"
            goed2a.Visible = True
            goedx.Visible = True
        Else
            fout1a.Visible = True
            foutx.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' lb9a is right at counters 10, 13 and 27; for example, at 10 it sets the counter to 11 and
    ''' shows goed2a.
    ''' </summary>
    Private Sub lb9a_Click_1(sender As Object, e As EventArgs) Handles lb9a.Click
        If lbTel3.Text = "10" Then
            lbTel3.Text = "11"
            lb9a.Text = "9"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "13" Then
            lbTel3.Text = "14"
            lb9a.Text = "9"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "27" Then
            lbTel3.Text = "28"
            lb9a.Text = "9"
            goed1a.Visible = True
            goedx.Visible = True
        Else
            fout1a.Visible = True
            foutx.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' lb10a is right at counters 5, 18 and 21; at 5 it shows goed1a, and at 18 it shows goed2a.
    ''' </summary>
    Private Sub lb10a_Click_1(sender As Object, e As EventArgs) Handles lb10a.Click
        If lbTel3.Text = "5" Then
            lbTel3.Text = "6"
            lb10a.Text = "10"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "18" Then
            lbTel3.Text = "19"
            lb10a.Text = "10"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "21" Then
            lbTel3.Text = "22"
            lb10a.Text = "10"
            goed1a.Visible = True
            goedx.Visible = True
        Else
            fout1a.Visible = True
            foutx.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' Runs on every change to tb1's text, including each keystroke and the handler's own clearing.
    ''' The box is only judged while lbTel7 reads "1"; text typed into it out of turn is left alone.
    ''' With the counter at 1, typing 6 moves lbTel7 to 2, colours the box LemonChiffon and shows
    ''' goed1 and goedx. After that the counter no longer matches, so later edits to tb1 are
    ''' ignored.
    ''' </summary>
    Private Sub tb1_TextChanged_1(sender As Object, e As EventArgs) Handles tb1.TextChanged
        If lbTel7.Text = "1" And tb1.Text = "6" Then
            lbTel7.Text = "2"
            tb1.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "1" And Not tb1.Text = "6" And Not tb1.Text = "" Then
            tb1.BackColor = Color.SkyBlue
            ' Clearing the text raises TextChanged again inside this handler. That nested call
            ' sees empty text, matches neither branch and returns, so the error marks are set once
            ' per wrong entry.
            tb1.Text = ""
            ' After a wrong try, getal shows the expected answer for this box, here 6. The counter
            ' stays at 1, so the box can be answered again.
            getal.Text = "6"
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Even-numbered boxes show goed2 instead of goed1 on a right answer; otherwise tb2 works like
    ''' tb1, expecting 8 while lbTel7 reads "2".
    ''' </summary>
    Private Sub tb2_TextChanged_1(sender As Object, e As EventArgs) Handles tb2.TextChanged
        If lbTel7.Text = "2" And tb2.Text = "8" Then
            lbTel7.Text = "3"
            tb2.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "2" And Not tb2.Text = "8" And Not tb2.Text = "" Then
            tb2.BackColor = Color.SkyBlue
            tb2.Text = ""
            getal.Text = "8"
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    Private Sub tb3_TextChanged_1(sender As Object, e As EventArgs) Handles tb3.TextChanged
        If lbTel7.Text = "3" And tb3.Text = "8" Then
            lbTel7.Text = "4"
            tb3.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "3" And Not tb3.Text = "8" And Not tb3.Text = "" Then
            tb3.BackColor = Color.SkyBlue
            tb3.Text = ""
            getal.Text = "8"
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' tb4 expects 5 while lbTel7 reads "4"; a wrong digit such as 6 is cleared and getal then
    ''' shows 5.
    ''' </summary>
    Private Sub tb4_TextChanged_1(sender As Object, e As EventArgs) Handles tb4.TextChanged
        If lbTel7.Text = "4" And tb4.Text = "5" Then
            lbTel7.Text = "5"
            tb4.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "4" And Not tb4.Text = "5" And Not tb4.Text = "" Then
            tb4.BackColor = Color.SkyBlue
            tb4.Text = ""
            getal.Text = "5"
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    Private Sub tb5_TextChanged_1(sender As Object, e As EventArgs) Handles tb5.TextChanged
        If lbTel7.Text = "5" And tb5.Text = "7" Then
            lbTel7.Text = "6"
            tb5.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "5" And Not tb5.Text = "7" And Not tb5.Text = "" Then
            tb5.BackColor = Color.SkyBlue
            tb5.Text = ""
            getal.Text = "7"
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    Private Sub tb6_TextChanged_1(sender As Object, e As EventArgs) Handles tb6.TextChanged
        If lbTel7.Text = "6" And tb6.Text = "6" Then
            lbTel7.Text = "7"
            tb6.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "6" And Not tb6.Text = "6" And Not tb6.Text = "" Then
            tb6.BackColor = Color.SkyBlue
            tb6.Text = ""
            getal.Text = "6"
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    Private Sub tb7_TextChanged_1(sender As Object, e As EventArgs) Handles tb7.TextChanged
        ' tb6 and tb7 expect the same digit as their own position, 6 and 7, but like every box
        ' they are checked against lbTel7 first.
        If lbTel7.Text = "7" And tb7.Text = "7" Then
            lbTel7.Text = "8"
            tb7.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "7" And Not tb7.Text = "7" And Not tb7.Text = "" Then
            tb7.BackColor = Color.SkyBlue
            tb7.Text = ""
            getal.Text = "7"
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    Private Sub tb8_TextChanged_1(sender As Object, e As EventArgs) Handles tb8.TextChanged
        If lbTel7.Text = "8" And tb8.Text = "9" Then
            lbTel7.Text = "9"
            tb8.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "8" And Not tb8.Text = "9" And Not tb8.Text = "" Then
            tb8.BackColor = Color.SkyBlue
            tb8.Text = ""
            getal.Text = "9"
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' tb9 expects the two-character answer "10", which arrives in two TextChanged events when
    ''' typed. After "1" the text matches neither branch, and only the following "0" gives "10" and
    ''' a right answer.
    ''' </summary>
    Private Sub tb9_TextChanged_1(sender As Object, e As EventArgs) Handles tb9.TextChanged
        If lbTel7.Text = "9" And tb9.Text = "10" Then
            lbTel7.Text = "10"
            tb9.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "9" And Not tb9.Text = "1" And Not tb9.Text = "0" And Not tb9.Text = "" Then
            tb9.BackColor = Color.SkyBlue
            tb9.Text = ""
            getal.Text = "10"
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' tb10 also expects "10" and uses the same partial-entry exception as tb9, with lbTel7 moving
    ''' from 10 to 11.
    ''' </summary>
    Private Sub tb10_TextChanged_1(sender As Object, e As EventArgs) Handles tb10.TextChanged
        If lbTel7.Text = "10" And tb10.Text = "10" Then
            lbTel7.Text = "11"
            tb10.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "10" And Not tb10.Text = "1" And Not tb10.Text = "0" And Not tb10.Text = "" Then
            tb10.BackColor = Color.SkyBlue
            tb10.Text = ""
            getal.Text = "10"
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' From tb11 on, the answers are single digits again, so only empty text is exempt from the
    ''' wrong branch.
    ''' </summary>
    Private Sub tb11_TextChanged_1(sender As Object, e As EventArgs) Handles tb11.TextChanged
        If lbTel7.Text = "11" And tb11.Text = "8" Then
            lbTel7.Text = "12"
            tb11.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "11" And Not tb11.Text = "8" And Not tb11.Text = "" Then
            tb11.BackColor = Color.SkyBlue
            tb11.Text = ""
            getal.Text = "8"
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' tb12 expects 3; a wrong try sets getal to 3 and keeps lbTel7 at 12 until a 3 is typed.
    ''' </summary>
    Private Sub tb12_TextChanged_1(sender As Object, e As EventArgs) Handles tb12.TextChanged
        If lbTel7.Text = "12" And tb12.Text = "3" Then
            lbTel7.Text = "13"
            tb12.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "12" And Not tb12.Text = "3" And Not tb12.Text = "" Then
            tb12.BackColor = Color.SkyBlue
            tb12.Text = ""
            getal.Text = "3"
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    Private Sub tb13_TextChanged_1(sender As Object, e As EventArgs) Handles tb13.TextChanged
        If lbTel7.Text = "13" And tb13.Text = "4" Then
            lbTel7.Text = "14"
            tb13.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "13" And Not tb13.Text = "4" And Not tb13.Text = "" Then
            tb13.BackColor = Color.SkyBlue
            tb13.Text = ""
            getal.Text = "4"
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    Private Sub tb14_TextChanged_1(sender As Object, e As EventArgs) Handles tb14.TextChanged
        If lbTel7.Text = "14" And tb14.Text = "6" Then
            lbTel7.Text = "15"
            tb14.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "14" And Not tb14.Text = "6" And Not tb14.Text = "" Then
            tb14.BackColor = Color.SkyBlue
            tb14.Text = ""
            getal.Text = "6"
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    Private Sub tb15_TextChanged_1(sender As Object, e As EventArgs) Handles tb15.TextChanged
        If lbTel7.Text = "15" And tb15.Text = "7" Then
            lbTel7.Text = "16"
            tb15.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "15" And Not tb15.Text = "7" And Not tb15.Text = "" Then
            tb15.BackColor = Color.SkyBlue
            tb15.Text = ""
            getal.Text = "7"
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    Private Sub tb16_TextChanged_1(sender As Object, e As EventArgs) Handles tb16.TextChanged
        If lbTel7.Text = "16" And tb16.Text = "7" Then
            lbTel7.Text = "17"
            tb16.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "16" And Not tb16.Text = "7" And Not tb16.Text = "" Then
            tb16.BackColor = Color.SkyBlue
            tb16.Text = ""
            getal.Text = "7"
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    Private Sub tb17_TextChanged_1(sender As Object, e As EventArgs) Handles tb17.TextChanged
        If lbTel7.Text = "17" And tb17.Text = "9" Then
            lbTel7.Text = "18"
            tb17.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "17" And Not tb17.Text = "9" And Not tb17.Text = "" Then
            tb17.BackColor = Color.SkyBlue
            tb17.Text = ""
            getal.Text = "9"
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    Private Sub tb18_TextChanged_1(sender As Object, e As EventArgs) Handles tb18.TextChanged
        If lbTel7.Text = "18" And tb18.Text = "4" Then
            lbTel7.Text = "19"
            tb18.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "18" And Not tb18.Text = "4" And Not tb18.Text = "" Then
            tb18.BackColor = Color.SkyBlue
            tb18.Text = ""
            getal.Text = "4"
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    Private Sub tb19_TextChanged_1(sender As Object, e As EventArgs) Handles tb19.TextChanged
        If lbTel7.Text = "19" And tb19.Text = "5" Then
            lbTel7.Text = "20"
            tb19.BackColor = Color.LemonChiffon
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "19" And Not tb19.Text = "5" And Not tb19.Text = "" Then
            tb19.BackColor = Color.SkyBlue
            tb19.Text = ""
            getal.Text = "5"
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' tb20 is the last box. A right 7 moves lbTel7 to "21", and because tb1 to tb20 only check
    ''' counters 1 to 20, none of them reacts to typing after that.
    ''' </summary>
    Private Sub tb20_TextChanged_1(sender As Object, e As EventArgs) Handles tb20.TextChanged
        If lbTel7.Text = "20" And tb20.Text = "7" Then
            lbTel7.Text = "21"
            tb20.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "20" And Not tb20.Text = "7" And Not tb20.Text = "" Then
            tb20.BackColor = Color.SkyBlue
            tb20.Text = ""
            getal.Text = "7"
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

End Class
