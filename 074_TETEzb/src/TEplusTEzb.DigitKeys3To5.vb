' Handles three answer keys that each enter a fixed digit (3, 4 or 5) into a step-by-step exercise
' whose progress is kept in the Text of four counter labels: lbTel1, lbTel2, lbTel4 and lbTel6.
' Each click compares those counters, in that order, against the steps at which its digit is the
' expected entry. The first match advances that counter to its next step, writes the digit into
' the answer label tied to that step, and shows a goed picture plus goedx. When no counter is at a
' step expecting this digit, every fout picture and foutx are shown instead. All three handlers
' share these counters, so the value a step leaves behind is what the next key press is matched
' against.
Partial Public Class TEplusTEzb
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' goedx and foutx are the shared success and error markers. Every successful branch below sets
    ''' goedx visible and every miss sets foutx visible, and nothing in these handlers hides either
    ''' of them again.
    ''' </summary>
    Friend WithEvents goedx As System.Windows.Forms.PictureBox
    Friend WithEvents foutx As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' The lbTel labels hold exercise state, not only display text. Handlers match their Text as
    ''' exact strings, so values such as "17-" (used by lbTel6) are valid states, and any text not
    ''' listed in a handler, including an empty one, counts as a wrong key.
    ''' </summary>
    Friend WithEvents lbTel6 As System.Windows.Forms.Label
    Friend WithEvents lbTel4 As System.Windows.Forms.Label
    Friend WithEvents lbTel1 As System.Windows.Forms.Label
    Friend WithEvents lbTel2 As System.Windows.Forms.Label
    ''' <summary>
    ''' The t and e labels are answer cells that receive the pressed digit. One cell can be filled
    ''' at several steps; for example, Klik3 writes t1a both when lbTel2 is "1" and when it is "81".
    ''' </summary>
    Friend WithEvents t3c As System.Windows.Forms.Label
    Friend WithEvents t3b As System.Windows.Forms.Label
    Friend WithEvents e3a As System.Windows.Forms.Label
    Friend WithEvents t3a As System.Windows.Forms.Label
    Friend WithEvents e1b As System.Windows.Forms.Label
    Friend WithEvents t1b As System.Windows.Forms.Label
    Friend WithEvents e2b As System.Windows.Forms.Label
    Friend WithEvents e1a As System.Windows.Forms.Label
    Friend WithEvents t1a As System.Windows.Forms.Label
    Friend WithEvents t2a As System.Windows.Forms.Label
    ''' <summary>
    ''' The letter suffix of each goed/fout box matches its counter: lbTel1 branches use the a
    ''' boxes, lbTel2 the b boxes, lbTel6 the c boxes and lbTel4 the d boxes.
    ''' </summary>
    Friend WithEvents fout1b As System.Windows.Forms.PictureBox
    Friend WithEvents goed1b As System.Windows.Forms.PictureBox
    Friend WithEvents goed2b As System.Windows.Forms.PictureBox
    Friend WithEvents t15d As System.Windows.Forms.Label
    Friend WithEvents t11d As System.Windows.Forms.Label
    Friend WithEvents t8e As System.Windows.Forms.Label
    Friend WithEvents t4e As System.Windows.Forms.Label
    Friend WithEvents t8d As System.Windows.Forms.Label
    Friend WithEvents t4d As System.Windows.Forms.Label
    Friend WithEvents goed1d As System.Windows.Forms.PictureBox
    Friend WithEvents goed2d As System.Windows.Forms.PictureBox
    Friend WithEvents fout1d As System.Windows.Forms.PictureBox
    Friend WithEvents fout1c As System.Windows.Forms.PictureBox
    Friend WithEvents goed1c As System.Windows.Forms.PictureBox
    Friend WithEvents goed2c As System.Windows.Forms.PictureBox
    Friend WithEvents een As System.Windows.Forms.Label
    Friend WithEvents tien As System.Windows.Forms.Label

    ''' <summary>
    ''' Entry for the digit 3. The If/ElseIf chain is ordered by counter (lbTel1, then lbTel2, then
    ''' lbTel4), and only the first matching branch runs. If two counters sat at steps that both
    ''' accept a 3, only lbTel1 would advance on this click and the other would wait for another
    ''' press.
    ''' </summary>
    Private Sub Klik3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik3.Click

        ' Example: with lbTel1 at "3", a click sets it to "4" and puts 3 into tien2. Because "4"
        ' is not listed in this handler, a second 3 then falls through to the error branch unless
        ' another counter is at a 3-step.
        If lbTel1.Text = "3" Then
            lbTel1.Text = "4"
            tien2.Text = "3"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "5" Then
            lbTel1.Text = "6"
            tien3.Text = "3"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "61" Then
            lbTel1.Text = "62"
            tien1.Text = "3"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "64" Then
            lbTel1.Text = "65"
            een2.Text = "3"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "69" Then
            lbTel1.Text = "70"
            een5.Text = "3"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "82" Then
            lbTel1.Text = "83"
            een1.Text = "3"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "88" Then
            lbTel1.Text = "89"
            een4.Text = "3"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "121" Then
            lbTel1.Text = "122"
            tien1.Text = "3"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "1" Then
            lbTel2.Text = "2"
            t1a.Text = "3"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "9" Then
            lbTel2.Text = "10"
            e2b.Text = "3"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "23" Then
            lbTel2.Text = "24"
            t2a.Text = "3"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "42" Then
            lbTel2.Text = "43"
            e1a.Text = "3"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "46" Then
            lbTel2.Text = "47"
            e3a.Text = "3"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "48" Then
            lbTel2.Text = "49"
            e1b.Text = "3"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "81" Then
            lbTel2.Text = "82"
            t1a.Text = "3"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "89" Then
            lbTel2.Text = "90"
            e2b.Text = "3"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "103" Then
            lbTel2.Text = "104"
            t2a.Text = "3"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "2" Then
            lbTel4.Text = "3"
            e1d.Text = "3"
            goed2d.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "132" Then
            lbTel4.Text = "133"
            e14d.Text = "3"
            goed2d.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "172" Then
            lbTel4.Text = "173"
            e18d.Text = "3"
            goed2d.Visible = True
            goedx.Visible = True
        Else
            fout1a.Visible = True
            fout1b.Visible = True
            fout1c.Visible = True
            fout1d.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Entry for the digit 4. It uses the same counter order as Klik3 but also checks lbTel6, which
    ''' Klik3 never touches. Values listed under one counter are distinct exact strings, so their
    ''' order inside that counter (e.g. "28" before "24") does not change which branch is taken.
    ''' </summary>
    Private Sub Klik4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik4.Click

        If lbTel1.Text = "22" Then
            lbTel1.Text = "23"
            een1.Text = "4"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "28" Then
            lbTel1.Text = "29"
            een4.Text = "4"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "24" Then
            lbTel1.Text = "25"
            een2.Text = "4"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "29" Then
            lbTel1.Text = "30"
            een5.Text = "4"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "41" Then
            lbTel1.Text = "42"
            tien1.Text = "4"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "83" Then
            lbTel1.Text = "84"
            tien2.Text = "4"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "85" Then
            lbTel1.Text = "86"
            tien3.Text = "4"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "123" Then
            lbTel1.Text = "124"
            tien2.Text = "4"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "125" Then
            lbTel1.Text = "126"
            tien3.Text = "4"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "2" Then
            lbTel2.Text = "3"
            e1a.Text = "4"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "6" Then
            lbTel2.Text = "7"
            e3a.Text = "4"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "8" Then
            lbTel2.Text = "9"
            e1b.Text = "4"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "41" Then
            lbTel2.Text = "42"
            t1a.Text = "4"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "82" Then
            lbTel2.Text = "83"
            e1a.Text = "4"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "86" Then
            lbTel2.Text = "87"
            e3a.Text = "4"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "83" Then
            lbTel2.Text = "84"
            t2a.Text = "4"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "88" Then
            lbTel2.Text = "89"
            e1b.Text = "4"
            goed2b.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "31" Then
            lbTel4.Text = "32"
            t4d.Text = "4"
            goed1d.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "33" Then
            lbTel4.Text = "34"
            t4e.Text = "4"
            goed1d.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "101" Then
            lbTel4.Text = "102"
            t11d.Text = "4"
            goed1d.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "103" Then
            lbTel4.Text = "104"
            t11e.Text = "4"
            goed1d.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "162" Then
            lbTel4.Text = "163"
            e17d.Text = "4"
            goed2d.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "17" Then
            lbTel6.Text = "17-"
            tien.Text = "4"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "28" Then
            lbTel6.Text = "28-"
            tien.Text = "4"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "8-" Then
            lbTel6.Text = "9"
            een.Text = "4"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "37-" Then
            lbTel6.Text = "38"
            een.Text = "4"
            goed2c.Visible = True
            goedx.Visible = True
        Else
            fout1a.Visible = True
            fout1b.Visible = True
            fout1c.Visible = True
            fout1d.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Entry for the digit 5, which has the longest step lists. It checks all four counters in the
    ''' same order as Klik4 and writes into a wider set of cells, including tien4, tien6 and
    ''' somtien1 under lbTel1.
    ''' </summary>
    Private Sub Klik5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik5.Click

        If lbTel1.Text = "2" Then
            lbTel1.Text = "3"
            een1.Text = "5"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "8" Then
            lbTel1.Text = "9"
            een4.Text = "5"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "23" Then
            lbTel1.Text = "24"
            tien2.Text = "5"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "25" Then
            lbTel1.Text = "26"
            tien3.Text = "5"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "44" Then
            lbTel1.Text = "45"
            een2.Text = "5"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "49" Then
            lbTel1.Text = "50"
            een5.Text = "5"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "47" Then
            lbTel1.Text = "48"
            tien4.Text = "5"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "50" Then
            lbTel1.Text = "51"
            tien6.Text = "5"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "52" Then
            lbTel1.Text = "53"
            somtien1.Text = "5"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "67" Then
            lbTel1.Text = "68"
            tien4.Text = "5"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "70" Then
            lbTel1.Text = "71"
            tien6.Text = "5"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "72" Then
            lbTel1.Text = "73"
            somtien1.Text = "5"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "81" Then
            lbTel1.Text = "82"
            tien1.Text = "5"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "84" Then
            lbTel1.Text = "85"
            een2.Text = "5"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "89" Then
            lbTel1.Text = "90"
            een5.Text = "5"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "5" Then
            lbTel2.Text = "6"
            t3a.Text = "5"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "7" Then
            lbTel2.Text = "8"
            t1b.Text = "5"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "10" Then
            lbTel2.Text = "11"
            t3b.Text = "5"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "12" Then
            lbTel2.Text = "13"
            t3c.Text = "5"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "25" Then
            lbTel2.Text = "26"
            t3a.Text = "5"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "27" Then
            lbTel2.Text = "28"
            t1b.Text = "5"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "30" Then
            lbTel2.Text = "31"
            t3b.Text = "5"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "32" Then
            lbTel2.Text = "33"
            t3c.Text = "5"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "61" Then
            lbTel2.Text = "62"
            t1a.Text = "5"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "69" Then
            lbTel2.Text = "70"
            e2b.Text = "5"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "102" Then
            lbTel2.Text = "103"
            e1a.Text = "5"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "106" Then
            lbTel2.Text = "107"
            e3a.Text = "5"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "108" Then
            lbTel2.Text = "109"
            e1b.Text = "5"
            goed2b.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "71" Then
            ' The lbTel4 steps for 5 split the same way as in Klik4 and Klik3: steps filling t
            ' cells (t8d, t8e, t15d, t15e) show goed1d, and steps filling e cells show goed2d.
            lbTel4.Text = "72"
            t8d.Text = "5"
            goed1d.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "73" Then
            lbTel4.Text = "74"
            t8e.Text = "5"
            goed1d.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "141" Then
            lbTel4.Text = "142"
            t15d.Text = "5"
            goed1d.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "143" Then
            lbTel4.Text = "144"
            t15e.Text = "5"
            goed1d.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "12" Then
            lbTel4.Text = "13"
            e2d.Text = "5"
            goed2d.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "22" Then
            lbTel4.Text = "23"
            e3d.Text = "5"
            goed2d.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "92" Then
            lbTel4.Text = "93"
            e10d.Text = "5"
            goed2d.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "112" Then
            lbTel4.Text = "113"
            e12d.Text = "5"
            goed2d.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "152" Then
            lbTel4.Text = "153"
            e16d.Text = "5"
            goed2d.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "1" Then
            lbTel6.Text = "1-"
            tien.Text = "5"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "4" Then
            lbTel6.Text = "4-"
            tien.Text = "5"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "24" Then
            lbTel6.Text = "24-"
            tien.Text = "5"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "29" Then
            lbTel6.Text = "29-"
            tien.Text = "5"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "9-" Then
            lbTel6.Text = "10"
            een.Text = "5"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "21-" Then
            lbTel6.Text = "22"
            een.Text = "5"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "34-" Then
            lbTel6.Text = "35"
            een.Text = "5"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "38-" Then
            lbTel6.Text = "39"
            een.Text = "5"
            goed2c.Visible = True
            goedx.Visible = True
        Else
            fout1a.Visible = True
            fout1b.Visible = True
            fout1c.Visible = True
            fout1d.Visible = True
            foutx.Visible = True
        End If
    End Sub


End Class
