' Scores clicks on number tiles against step counters held as label text. Each handler tests the
' counters in a fixed order. The first counter whose text equals a step this tile answers is
' rewritten to the next step, and a right-answer picture is shown together with goedx. The Klik
' tiles read and write lbTel2, lbTel4, lbTel6, lbTel7 and lbTel8 and use the goed1a, goed2a,
' goed3a and fout1a pictures, while the lb..b tiles work on lbTel1, lbTel3 and lbTel5 with goed1,
' goed2, goed3 and fout1. Because each counter is shared by every tile in its group and moves one
' step per right click, it walks through its steps in the order the matching tiles are clicked.
Partial Public Class deeltafels_3
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Advances the first exercise whose current step expects this tile. Labels are tested in the
    ''' fixed order lbTel2, lbTel4, lbTel6, lbTel7, lbTel8, and the ElseIf chain stops at the first
    ''' match, so one click moves at most one exercise by exactly one step. If two exercises both
    ''' wait on this tile, the one tested earlier advances and the other needs another click.
    ''' </summary>
    Private Sub Klik6_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik6.Click
        ' lbTel1, lbTel3 and lbTel5 are never read by the Klik tiles; they belong to the lb..b
        ' tiles.
        If lbTel2.Text = "6" Then
            ' The next step is written as a literal, not computed from the old one. The test is an
            ' exact string comparison, so a counter holding "06" or " 6" would not match here and
            ' would fall through to the error branch.
            lbTel2.Text = "7"
            ' The step itself fixes whether goed1a, goed2a or goed3a appears; the tile does not.
            ' goedx is shown with every right answer in this handler.
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "8" Then
            lbTel4.Text = "9"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "1" Then
            lbTel6.Text = "2"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "3" Then
            lbTel6.Text = "4"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "6" Then
            lbTel6.Text = "7"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "9" Then
            lbTel6.Text = "10"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "11" Then
            ' Steps "11" and "12" of lbTel6 are both answered by this tile. Two Klik6 clicks in a
            ' row therefore take lbTel6 from "11" to "13", provided lbTel2 is not at "6" and
            ' lbTel4 is not at "8" at either moment.
            lbTel6.Text = "12"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "12" Then
            lbTel6.Text = "13"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "15" Then
            lbTel6.Text = "16"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "17" Then
            lbTel6.Text = "18"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "18" Then
            ' This is the same pattern as "11" and "12": lbTel6 goes from "17" to "18" to "19" on
            ' two consecutive Klik6 clicks.
            lbTel6.Text = "19"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "20" Then
            ' Of the ten lbTel6 steps in this handler, only step "20" shows goed3a instead of
            ' goed1a or goed2a.
            lbTel6.Text = "21"
            goed3a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "2" Then
            ' lbTel7 is tested only after lbTel2, lbTel4 and lbTel6 all fail. While lbTel6 sits at
            ' any of its ten listed steps, an lbTel7 step waiting on this tile is passed over and
            ' lbTel6 advances instead.
            lbTel7.Text = "3"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "4" Then
            lbTel7.Text = "5"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "5" Then
            lbTel7.Text = "6"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "10" Then
            lbTel7.Text = "11"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "13" Then
            lbTel7.Text = "14"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "20" Then
            lbTel7.Text = "21"
            goed3a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "28" Then
            ' lbTel7 steps "28" and "29" both belong to this tile, so two Klik6 clicks take lbTel7
            ' from "28" to "30".
            lbTel7.Text = "29"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "29" Then
            lbTel7.Text = "30"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "8" Then
            ' lbTel8 is handed between tiles. At "3", Klik8 moves it to "4", Klik9 to "5" and
            ' Klik7 to "6". Later, Klik7 takes "14" to "15", Klik8 takes "15" to "16", and this
            ' branch takes "16" to "17".
            lbTel8.Text = "9"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "13" Then
            lbTel8.Text = "14"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "16" Then
            lbTel8.Text = "17"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "19" Then
            lbTel8.Text = "20"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "23" Then
            lbTel8.Text = "24"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "26" Then
            lbTel8.Text = "27"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "32" Then
            lbTel8.Text = "33"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "35" Then
            lbTel8.Text = "36"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "38" Then
            lbTel8.Text = "39"
            goed2a.Visible = True
            goedx.Visible = True
        Else
            ' On a wrong tile, no counter changes, so the same step waits for the next click.
            ' These handlers only ever set pictures visible and never hide one.
            fout1a.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Same first-match rule and label order as Klik6. A step value not listed in this chain always
    ''' counts as a wrong answer for this tile.
    ''' </summary>
    Private Sub Klik7_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik7.Click
        ' lbTel2 at "18" moves to "19" here. If the next click is Klik8, lbTel2 then moves to "20"
        ' with goed1a.
        If lbTel2.Text = "18" Then
            lbTel2.Text = "19"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "12" Then
            lbTel4.Text = "13"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "8" Then
            lbTel6.Text = "9"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "25" Then
            lbTel7.Text = "26"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "32" Then
            lbTel7.Text = "33"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "36" Then
            lbTel7.Text = "37"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "5" Then
            lbTel8.Text = "6"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "14" Then
            lbTel8.Text = "15"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "18" Then
            lbTel8.Text = "19"
            goed2a.Visible = True
            goedx.Visible = True
        Else
            fout1a.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Follows the same first-match order as Klik6. Nine steps across the five counters name this
    ''' tile, and any other state ends in fout1a and foutx.
    ''' </summary>
    Private Sub Klik8_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik8.Click
        If lbTel2.Text = "19" Then
            lbTel2.Text = "20"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "15" Then
            lbTel4.Text = "16"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "4" Then
            lbTel6.Text = "5"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "7" Then
            lbTel7.Text = "8"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "16" Then
            lbTel7.Text = "17"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "33" Then
            lbTel7.Text = "34"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "3" Then
            lbTel8.Text = "4"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "15" Then
            lbTel8.Text = "16"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "28" Then
            lbTel8.Text = "29"
            goed2a.Visible = True
            goedx.Visible = True
        Else
            fout1a.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Nine steps name this tile. Because lbTel2 at "8" is tested first, it advances ahead of any
    ''' lbTel4, lbTel6, lbTel7 or lbTel8 step that waits on Klik9 at the same moment.
    ''' </summary>
    Private Sub Klik9_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik9.Click
        If lbTel2.Text = "8" Then
            lbTel2.Text = "9"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "6" Then
            lbTel4.Text = "7"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "13" Then
            lbTel6.Text = "14"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "17" Then
            lbTel7.Text = "18"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "26" Then
            lbTel7.Text = "27"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "37" Then
            lbTel7.Text = "38"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "4" Then
            lbTel8.Text = "5"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "24" Then
            lbTel8.Text = "25"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "27" Then
            ' Worked run: Klik6 takes lbTel8 from "26" to "27", this branch takes "27" to "28",
            ' and Klik8 takes "28" to "29".
            lbTel8.Text = "28"
            goed1a.Visible = True
            goedx.Visible = True
        Else
            fout1a.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Only lbTel2, lbTel4 and lbTel6 have steps answered by this tile. A click while lbTel7 or
    ''' lbTel8 waits on a step always ends in the error pictures, unless one of those three matches.
    ''' </summary>
    Private Sub klik10_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles klik10.Click
        ' Only three steps name this tile, one each for lbTel2, lbTel4 and lbTel6, tested in that
        ' order.
        If lbTel2.Text = "12" Then
            lbTel2.Text = "13"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "18" Then
            lbTel4.Text = "19"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "16" Then
            ' lbTel6 alternates between tiles here. Klik6 takes "15" to "16", this branch takes
            ' "16" to "17", and Klik6 then answers "17" and "18" in turn.
            lbTel6.Text = "17"
            goed2a.Visible = True
            goedx.Visible = True
        Else
            fout1a.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' The lb..b tiles drive the other three exercises, tested in the order lbTel1, lbTel3, lbTel5.
    ''' They follow the same first-match rule and one-step advance. A right answer shows goed1,
    ''' goed2 or goed3 with goedx, and a wrong one shows fout1 with foutx.
    ''' </summary>
    Private Sub lb1b_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb1b.Click
        ' lb6b moves lbTel1 from "9" to "10", and this branch takes it on to "11" with goed2.
        If lbTel1.Text = "10" Then
            lbTel1.Text = "11"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "10" Then
            lbTel3.Text = "11"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "12" Then
            lbTel5.Text = "13"
            goed2.Visible = True
            goedx.Visible = True
        Else
            ' No counter among lbTel1, lbTel3 and lbTel5 changes on a wrong answer.
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Step "1" of both lbTel1 and lbTel5 is answered here. If both read "1", lbTel1 moves first
    ''' and lbTel5 waits for a second lb2b click.
    ''' </summary>
    Private Sub lb2b_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb2b.Click
        If lbTel1.Text = "1" Then
            lbTel1.Text = "2"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "14" Then
            lbTel3.Text = "15"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "1" Then
            lbTel5.Text = "2"
            goed1.Visible = True
            goedx.Visible = True
        Else
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    Private Sub lb3b_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb3b.Click
        If lbTel1.Text = "13" Then
            lbTel1.Text = "14"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "1" Then
            lbTel3.Text = "2"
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

    Private Sub lb4b_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb4b.Click
        ' Step "20" is the highest lbTel1 step tested in these handlers, and moving to "21" shows
        ' goed3 rather than goed1 or goed2.
        If lbTel1.Text = "20" Then
            lbTel1.Text = "21"
            goed3.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "7" Then
            lbTel3.Text = "8"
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

    Private Sub lb5b_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb5b.Click
        If lbTel1.Text = "16" Then
            lbTel1.Text = "17"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "4" Then
            lbTel3.Text = "5"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "20" Then
            ' lb11b moves lbTel5 from "19" to "20", and this branch takes it to "21" with goed3,
            ' which is the highest lbTel5 step tested in these handlers.
            lbTel5.Text = "21"
            goed3.Visible = True
            goedx.Visible = True
        Else
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    Private Sub lb6b_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb6b.Click
        ' This branch takes lbTel1 from "9" to "10", and lb1b then answers "10".
        If lbTel1.Text = "9" Then
            lbTel1.Text = "10"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "16" Then
            lbTel3.Text = "17"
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
    ''' Step "3" is answered by this tile in all three exercises. If lbTel1 and lbTel3 both read
    ''' "3", only lbTel1 moves to "4" on this click, and lbTel3 needs a second click on the same
    ''' tile.
    ''' </summary>
    Private Sub lb7b_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb7b.Click
        If lbTel1.Text = "3" Then
            lbTel1.Text = "4"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "3" Then
            lbTel3.Text = "4"
            goed1.Visible = True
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

    Private Sub lb8b_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb8b.Click
        ' Worked run for lbTel1: lb7b takes "3" to "4", lb12b takes "4" to "5", and this branch
        ' takes "5" to "6".
        If lbTel1.Text = "5" Then
            lbTel1.Text = "6"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "9" Then
            lbTel3.Text = "10"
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

    Private Sub lb9b_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb9b.Click
        If lbTel1.Text = "11-" Then
            lbTel1.Text = "12"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "11-" Then
            lbTel3.Text = "12"
            goed1.Visible = True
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

    Private Sub lb10b_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb10b.Click
        If lbTel1.Text = "17" Then
            lbTel1.Text = "18"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "13" Then
            lbTel3.Text = "14"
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

    Private Sub lb11b_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb11b.Click
        ' lbTel1 runs across four tiles. This branch takes "14" to "15", lb14b takes "15" to "16",
        ' lb5b takes "16" to "17", and lb10b takes "17" to "18".
        If lbTel1.Text = "14" Then
            lbTel1.Text = "15"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "19" Then
            lbTel3.Text = "20"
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
    ''' Step "5" is answered here for lbTel3 and for lbTel5 as well as lbTel1's step "4". When
    ''' several match, only the one tested first moves on this click.
    ''' </summary>
    Private Sub lb12b_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb12b.Click
        If lbTel1.Text = "4" Then
            lbTel1.Text = "5"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "5" Then
            lbTel3.Text = "6"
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

    Private Sub lb13b_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb13b.Click
        If lbTel1.Text = "7" Then
            lbTel1.Text = "8"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "2" Then
            lbTel3.Text = "3"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "10" Then
            ' Moving lbTel5 from "10" to "11" shows goed3. It is the only lbTel5 step besides "20"
            ' that does so in these handlers.
            lbTel5.Text = "11"
            goed3.Visible = True
            goedx.Visible = True
        Else
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    Private Sub lb14b_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb14b.Click
        ' lbTel3 moves from "16" to "17" on lb6b and from "17" to "18" here. lbTel5 moves from
        ' "14" to "15" here and from "15" to "16" on lb6b.
        If lbTel1.Text = "15" Then
            lbTel1.Text = "16"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "17" Then
            lbTel3.Text = "18"
            goed1.Visible = True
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

End Class
