' Checks the digits typed on buttons 0 to 4 against four step tracks, lbTel1 to lbTel4, each a
' label whose text is the current step number. A right digit moves the first matching track on, by
' one except at a single jump, and shows a right-answer picture with goedx; on lbTel2 it also
' writes the digit into t0 or e0. A wrong digit shows fout1, fout1a and foutx and leaves every
' track where it was. A track passes from handler to handler step by step: lbTel1 goes from 24 to
' 32 only with the digits 2, 3, 2, 0, 1, 4, 0, 1 in that order.
Partial Public Class overige_producten
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Answer button for digit 0. Only the first branch whose label holds the exact step text runs,
    ''' so the tracks are tried in the order lbTel1, lbTel4. When two tracks sit on steps
    ''' this button accepts, only the earlier track moves on.
    ''' </summary>
    Private Sub Klik0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik0.Click
        ' Steps are matched as label text, not as numbers. A label holding "011" or " 11" matches
        ' no branch, and every click is then wrong.
        If lbTel1.Text = "11" Then
            ' Worked case: with lbTel1 and lbTel4 both at "11", a click on 0 moves lbTel1 to 12
            ' and leaves lbTel4 at 11; that track waits until lbTel1 holds none of 11, 14, 27, 30
            ' or 43.
            lbTel1.Text = "12" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel1.Text = "14" Then
            lbTel1.Text = "15" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel1.Text = "27" Then
            lbTel1.Text = "28" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel1.Text = "30" Then
            lbTel1.Text = "31" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel1.Text = "43" Then
            lbTel1.Text = "44" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "11" Then
            lbTel4.Text = "12" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "14" Then
            lbTel4.Text = "15" : goed2.Visible = True : goedx.Visible = True
        Else
            ' A wrong click changes no label, so the same step stays current and the learner can
            ' try again. Nothing in these handlers hides a picture, so once shown it stays visible
            ' as far as this code goes.
            fout1.Visible = True : fout1a.Visible = True : foutx.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Answer button for digit 1. It uses the same first-match rule as the digit 0 button, in the
    ''' order lbTel1, then lbTel2, then lbTel4.
    ''' </summary>
    Private Sub Klik1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik1.Click
        If lbTel1.Text = "7" Then
            ' Across all five handlers, lbTel1 shows goed1 on odd steps and goed2 on even ones. In
            ' the run from 24 to 31, for example, 24 shows goed2, 25 goed1, 26 goed2, and so on.
            lbTel1.Text = "8" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel1.Text = "28" Then
            lbTel1.Text = "29" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel1.Text = "31" Then
            lbTel1.Text = "32" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "1" Then
            ' For lbTel2, the clicked digit goes to t0 on steps that show goed1 and to e0 on steps
            ' that show goed2 or goed3.
            lbTel2.Text = "2" : t0.Text = "1" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "3" Then
            ' On lbTel2, odd steps put the digit into t0 and even steps into e0. From step 1 the
            ' digits 1, 4, 1 carry the track to 4, writing "1" to t0, then "4" to e0, then "1" to
            ' t0 again.
            lbTel2.Text = "4" : t0.Text = "1" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "11" Then
            lbTel2.Text = "12" : t0.Text = "1" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "15" Then
            lbTel2.Text = "16" : t0.Text = "1" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "8" Then
            lbTel2.Text = "9" : e0.Text = "1" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "24" Then
            lbTel2.Text = "25" : e0.Text = "1" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "68" Then
            lbTel2.Text = "69" : e0.Text = "1" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "80" Then
            ' Step 80 of lbTel2 is the only step in this handler that shows goed3 rather than
            ' goed1 or goed2.
            lbTel2.Text = "81" : e0.Text = "1" : goed3.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "2" Then
            ' lbTel4 also shows goed1 on odd steps and goed2 on even ones, step 20 aside. Two
            ' clicks on 1 from step 7 give 7 to 8 with goed1, then 8 to 9 with goed2.
            lbTel4.Text = "3" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "7" Then
            lbTel4.Text = "8" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "8" Then
            lbTel4.Text = "9" : goed2.Visible = True : goedx.Visible = True
        Else
            ' The wrong branch shows the same three pictures whichever track is active, so a
            ' mistake does not mark the track it was made on.
            fout1.Visible = True : fout1a.Visible = True : foutx.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Answer button for digit 2. Of the five buttons, only digits 2, 3 and 4 test lbTel3, which
    ''' they check after lbTel2 and before lbTel4.
    ''' </summary>
    Private Sub Klik2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik2.Click
        If lbTel1.Text = "4" Then
            ' Within one label the branch order does not matter, since each branch tests a
            ' different value; only the order between labels decides which track moves.
            lbTel1.Text = "5" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel1.Text = "16" Then
            lbTel1.Text = "17" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel1.Text = "24" Then
            lbTel1.Text = "25" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel1.Text = "26" Then
            lbTel1.Text = "27" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel1.Text = "54" Then
            lbTel1.Text = "55" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel1.Text = "56" Then
            lbTel1.Text = "57" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "5" Then
            lbTel2.Text = "6" : t0.Text = "2" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "7" Then
            lbTel2.Text = "8" : t0.Text = "2" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "9" Then
            lbTel2.Text = "10" : t0.Text = "2" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "13" Then
            lbTel2.Text = "14" : t0.Text = "2" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "19" Then
            lbTel2.Text = "20" : t0.Text = "2" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "23" Then
            lbTel2.Text = "24" : t0.Text = "2" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "29" Then
            lbTel2.Text = "30" : t0.Text = "2" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "26" Then
            lbTel2.Text = "27" : e0.Text = "2" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "28" Then
            lbTel2.Text = "29" : e0.Text = "2" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "34" Then
            lbTel2.Text = "35" : e0.Text = "2" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "36" Then
            lbTel2.Text = "37" : e0.Text = "2" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "42" Then
            lbTel2.Text = "43" : e0.Text = "2" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "56" Then
            lbTel2.Text = "57" : e0.Text = "2" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "70" Then
            lbTel2.Text = "71" : e0.Text = "2" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "72" Then
            lbTel2.Text = "73" : e0.Text = "2" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "76" Then
            lbTel2.Text = "77" : e0.Text = "2" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "3" Then
            ' lbTel3 shows the goed1a, goed2a and goed3a pictures instead of goed1 to goed3, and
            ' never writes t0 or e0; its odd steps all show goed1a.
            lbTel3.Text = "4" : goed1a.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "3" Then
            ' Steps 3 and 4 both take a 2, so two clicks on 2 carry lbTel4 from 3 to 5, showing
            ' goed1 and then goed2.
            lbTel4.Text = "4" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "4" Then
            lbTel4.Text = "5" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "16" Then
            lbTel4.Text = "17" : goed2.Visible = True : goedx.Visible = True
        Else
            fout1.Visible = True : fout1a.Visible = True : foutx.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Answer button for digit 3. It checks lbTel1, lbTel2, lbTel3 and lbTel4 in that order.
    ''' </summary>
    Private Sub Klik3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik3.Click
        If lbTel1.Text = "22" Then
            lbTel1.Text = "23" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel1.Text = "25" Then
            lbTel1.Text = "26" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel1.Text = "55" Then
            lbTel1.Text = "56" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel1.Text = "57" Then
            lbTel1.Text = "58" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "27" Then
            lbTel2.Text = "28" : t0.Text = "3" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "31" Then
            lbTel2.Text = "32" : t0.Text = "3" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "35" Then
            lbTel2.Text = "36" : t0.Text = "3" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "41" Then
            lbTel2.Text = "42" : t0.Text = "3" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "43" Then
            lbTel2.Text = "44" : t0.Text = "3" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "54" Then
            lbTel2.Text = "55" : e0.Text = "3" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "60" Then
            lbTel2.Text = "61" : e0.Text = "3" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "6" Then
            lbTel3.Text = "7" : goed3a.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "13" Then
            lbTel3.Text = "14" : goed1a.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "16" Then
            lbTel3.Text = "17" : goed3a.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "10" Then
            ' Steps 12 and 13 both take a 3: two clicks carry lbTel4 from 12 to 14, showing goed2
            ' and then goed1.
            lbTel4.Text = "11" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "12" Then
            lbTel4.Text = "13" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "13" Then
            lbTel4.Text = "14" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "17" Then
            lbTel4.Text = "18" : goed1.Visible = True : goedx.Visible = True
        Else
            fout1.Visible = True : fout1a.Visible = True : foutx.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Answer button for digit 4. It checks the tracks in the same order as the digit 3 button.
    ''' </summary>
    Private Sub Klik4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik4.Click
        If lbTel1.Text = "2" Then
            lbTel1.Text = "3" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel1.Text = "6" Then
            lbTel1.Text = "7" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel1.Text = "29" Then
            lbTel1.Text = "30" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel1.Text = "35" Then
            lbTel1.Text = "36" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "17" Then
            lbTel2.Text = "18" : t0.Text = "4" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "21" Then
            lbTel2.Text = "22" : t0.Text = "4" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "25" Then
            lbTel2.Text = "26" : t0.Text = "4" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "33" Then
            lbTel2.Text = "34" : t0.Text = "4" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "37" Then
            lbTel2.Text = "38" : t0.Text = "4" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "39" Then
            lbTel2.Text = "40" : t0.Text = "4" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "45" Then
            lbTel2.Text = "46" : t0.Text = "4" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "51" Then
            lbTel2.Text = "52" : t0.Text = "4" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "2" Then
            lbTel2.Text = "3" : e0.Text = "4" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "12" Then
            lbTel2.Text = "13" : e0.Text = "4" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "48" Then
            lbTel2.Text = "49" : e0.Text = "4" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "58" Then
            lbTel2.Text = "59" : e0.Text = "4" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "64" Then
            lbTel2.Text = "65" : e0.Text = "4" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel2.Text = "78" Then
            lbTel2.Text = "79" : e0.Text = "4" : goed2.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "15" Then
            lbTel3.Text = "16" : goed1a.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "16" Then
            lbTel3.Text = "17" : goed2a.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "23" Then
            lbTel3.Text = "24" : goed1a.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "26" Then
            lbTel3.Text = "27" : goed3a.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "9" Then
            lbTel4.Text = "10" : goed1.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "20" Then
            ' Here the label goes straight from 20 to 70 rather than to 21, and this is the only
            ' lbTel4 step in these handlers that shows goed3.
            lbTel4.Text = "70" : goed3.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "30" Then
            lbTel4.Text = "31" : goed2.Visible = True : goedx.Visible = True
        Else
            fout1.Visible = True : fout1a.Visible = True : foutx.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' fout1 is shown together with fout1a and foutx by the wrong branch of each of the five
    ''' handlers.
    ''' </summary>
    Friend WithEvents fout1 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' goed3 is shown only at lbTel2 step 80 and lbTel4 step 20.
    ''' </summary>
    Friend WithEvents goed3 As System.Windows.Forms.PictureBox
    Friend WithEvents goed1 As System.Windows.Forms.PictureBox
    Friend WithEvents goed2 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' e0 and t0 only ever receive single-digit text from these handlers.
    ''' </summary>
    Friend WithEvents e0 As System.Windows.Forms.Label
    ''' <summary>
    ''' Only the lbTel2 branches write t0, and each write replaces the text already there.
    ''' </summary>
    Friend WithEvents t0 As System.Windows.Forms.Label

End Class
