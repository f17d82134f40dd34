' Handles a press of the Klik3 button, which enters the answer 3 into a stepped sequence whose
' progress is kept only in the text of counter labels. One ElseIf chain tests lbTel1, lbTel2,
' lbTel3, lbTel4, lbTel5, lbTel6 and lbTel9 in that order. The first counter whose text equals a
' listed step is moved on by one step, the answer box tied to that step gets "3", and goed markers
' are switched on. When no step matches, the fout markers are shown and the handler returns before
' the sound block, which is reached only on a matching click while aan is visible.
Imports System.Data.SqlServerCe
Imports System.IO.File
Imports Microsoft.Win32
Imports System.Drawing.Printing
Imports System.IO.StringReader

Partial Public Class TE_min_TE_mb
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' All state lives in label text and is compared as strings, so "8" matches but "08" or " 8"
    ''' does not. Each click changes at most one counter by one step, writes at most one answer box
    ''' and shows one or two goed markers. Markers are only ever switched on here; nothing in this
    ''' handler hides them, so a marker shown on an earlier click stays shown as far as this code
    ''' goes.
    ''' </summary>
    Private Sub Klik3_Click(sender As System.Object, e As System.EventArgs) Handles Klik3.Click
        ' lbTel1 is tested first and so takes priority. If lbTel1 reads "62" and lbTel2 also reads
        ' "62", only lbTel1 moves to "63", and lbTel2 stays put until lbTel1 holds none of its
        ' fifteen listed values.
        If lbTel1.Text = "2" Then
            ' The next step is written as a literal, not computed by adding one. Adding a step
            ' therefore needs both a new test and its new target value written by hand.
            lbTel1.Text = "3"
            ' The same answer box can be filled from several steps: e1 also gets "3" when lbTel1
            ' reads "62".
            e1.Text = "3"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "8" Then
            lbTel1.Text = "9"
            som1b.Text = "3"

            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "10" Then
            lbTel1.Text = "11"
            spl2.Text = "3"

            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "62" Then
            lbTel1.Text = "63"
            e1.Text = "3"

            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "43" Then
            lbTel1.Text = "44"
            t2.Text = "3"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "24" Then
            lbTel1.Text = "25"
            e2.Text = "3"

            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "45" Then
            lbTel1.Text = "46"
            stap1a.Text = "3"

            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "27" Then
            lbTel1.Text = "28"
            som1a.Text = "3"

            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "87" Then
            lbTel1.Text = "88"
            som1a.Text = "3"

            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "68" Then
            lbTel1.Text = "69"
            som1b.Text = "3"

            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "29" Then
            lbTel1.Text = "30"
            spl1.Text = "3"

            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "31" Then
            lbTel1.Text = "32"
            som2a.Text = "3"

            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "91" Then
            lbTel1.Text = "92"
            som2a.Text = "3"

            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "53" Then
            lbTel1.Text = "54"
            spl3.Text = "3"

            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "70" Then
            lbTel1.Text = "71"
            spl2.Text = "3"

            goed2a.Visible = True
            goedx.Visible = True


        ElseIf lbTel2.Text = "3" Then
            lbTel2.Text = "4"
            t2.Text = "3"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "7" Then
            lbTel2.Text = "8"
            som2a.Text = "3"

            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "11" Then
            lbTel2.Text = "12"
            som3a.Text = "3"

            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "42" Then
            lbTel2.Text = "43"
            e1.Text = "3"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "62" Then
            lbTel2.Text = "63"
            e1.Text = "3"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "43" Then
            lbTel2.Text = "44"
            t2.Text = "3"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "123" Then
            lbTel2.Text = "124"
            t2.Text = "3"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "85" Then
            lbTel2.Text = "86"
            stap1a.Text = "3"

            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "145" Then
            lbTel2.Text = "146"
            stap1a.Text = "3"

            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "27" Then
            lbTel2.Text = "28"
            som2a.Text = "3"

            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "87" Then
            lbTel2.Text = "88"
            som2a.Text = "3"

            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "107" Then
            lbTel2.Text = "108"
            som2a.Text = "3"

            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "127" Then
            lbTel2.Text = "128"
            som2a.Text = "3"

            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "48" Then
            lbTel2.Text = "49"
            som2b.Text = "3"

            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "68" Then
            lbTel2.Text = "69"
            som2b.Text = "3"

            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "89" Then
            lbTel2.Text = "90"
            spl1.Text = "3"

            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "90" Then
            lbTel2.Text = "91"
            spl3.Text = "3"

            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "31" Then
            lbTel2.Text = "32"
            som3a.Text = "3"

            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "91" Then
            lbTel2.Text = "92"
            som3a.Text = "3"

            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "111" Then
            lbTel2.Text = "112"
            som3a.Text = "3"

            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "131" Then
            lbTel2.Text = "132"
            som3a.Text = "3"

            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "12" Then
            lbTel3.Text = "13"
            e2c.Text = "3"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "21" Then
            lbTel3.Text = "22"
            t2a.Text = "3"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "121" Then
            lbTel3.Text = "122"
            t2a.Text = "3"
            goed1b.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "123" Then
            lbTel3.Text = "124"
            t3a.Text = "3"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "143" Then
            lbTel3.Text = "144"
            t3a.Text = "3"
            goed1b.Visible = True
            goedx.Visible = True


        ElseIf lbTel3.Text = "144" Then
            lbTel3.Text = "145"
            e3a.Text = "3"
            goed2b.Visible = True
            goedx.Visible = True


        ElseIf lbTel3.Text = "125" Then
            ' This branch sets no goedx. The same holds for lbTel3 at 145, 146, 130 and 150 and
            ' for lbTel4 at 26, so after these steps goedx keeps whatever visibility it already
            ' had.
            lbTel3.Text = "126"
            t1b.Text = "3"
            goed1b.Visible = True

        ElseIf lbTel3.Text = "145" Then
            lbTel3.Text = "146"
            t1b.Text = "3"
            goed1b.Visible = True
        ElseIf lbTel3.Text = "146" Then
            ' The marker is chosen per branch, not per box: this e1b step shows goed2b, while the
            ' next e2b step shows goed1b.
            lbTel3.Text = "147"
            e1b.Text = "3"
            goed2b.Visible = True

        ElseIf lbTel3.Text = "147" Then
            lbTel3.Text = "148"
            e2b.Text = "3"
            goed1b.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "128" Then
            lbTel3.Text = "129"
            t3b.Text = "3"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "148" Then
            lbTel3.Text = "149"
            t3b.Text = "3"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "130" Then
            lbTel3.Text = "131"
            t1c.Text = "3"
            goed2b.Visible = True

        ElseIf lbTel3.Text = "150" Then
            lbTel3.Text = "151"
            t1c.Text = "3"
            goed2b.Visible = True

        ElseIf lbTel3.Text = "132" Then
            lbTel3.Text = "133"
            e2c.Text = "3"

            goed2b.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "73" Then
            lbTel3.Text = "74"
            t3c.Text = "3"

            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "113" Then
            lbTel3.Text = "114"
            t3c.Text = "3"

            goed1b.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "75" Then
            lbTel3.Text = "76"
            t3d.Text = "3"

            goed1b.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "115" Then
            lbTel3.Text = "116"
            t3d.Text = "3"

            goed1b.Visible = True
            goedx.Visible = True


        ElseIf lbTel4.Text = "7" Then
            lbTel4.Text = "8"
            e2b.Text = "3"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "21" Then
            lbTel4.Text = "22"
            t2a.Text = "3"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "101" Then
            lbTel4.Text = "102"
            t2a.Text = "3"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "181" Then
            lbTel4.Text = "182"
            t2a.Text = "3"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "24" Then
            lbTel4.Text = "25"
            e3a.Text = "3"

            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "26" Then
            lbTel4.Text = "27"
            e1b.Text = "3"

            goed2b.Visible = True

        ElseIf lbTel5.Text = "11" Then
            lbTel5.Text = "12"
            fase1a.Text = "3"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "51" Then
            lbTel5.Text = "52"
            fase1a.Text = "3"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "32" Then
            lbTel5.Text = "33"
            fase2a.Text = "3"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "13" Then
            lbTel5.Text = "14"
            fase1b.Text = "3"
            goed1c.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "53" Then
            lbTel5.Text = "54"
            fase1b.Text = "3"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "25" Then
            lbTel5.Text = "26"
            fase1c.Text = "3"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "35" Then
            lbTel5.Text = "36"
            fase1c.Text = "3"
            goed1c.Visible = True
            goedx.Visible = True


        ElseIf lbTel6.Text = "21" Then
            lbTel6.Text = "22"
            fase1a.Text = "3"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "31" Then
            lbTel6.Text = "32"
            fase1a.Text = "3"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "32" Then
            lbTel6.Text = "33"
            fase2a.Text = "3"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "23" Then
            lbTel6.Text = "24"
            fase1c.Text = "3"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "33" Then
            lbTel6.Text = "34"
            fase1c.Text = "3"
            goed1c.Visible = True
            goedx.Visible = True

        ElseIf lbTel9.Text = "4" Then
            lbTel9.Text = "4-"
            tien.Text = "3"
            goed1d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "7" Then
            lbTel9.Text = "7-"
            tien.Text = "3"
            goed1d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "20" Then
            lbTel9.Text = "20-"
            tien.Text = "3"
            goed1d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "21" Then
            lbTel9.Text = "21-"
            tien.Text = "3"
            goed1d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "22" Then
            lbTel9.Text = "22-"
            tien.Text = "3"
            goed1d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "40" Then
            lbTel9.Text = "40-"
            tien.Text = "3"
            goed1d.Visible = True
            goedx.Visible = True
        Else
            fout1a.Visible = True
            fout1b.Visible = True
            fout1c.Visible = True
            fout1d.Visible = True
            foutx.Visible = True
            Exit Sub
        End If
        ' This runs after every right branch; the wrong-answer branch leaves the Sub first, so the
        ' clip is set on every right click while aan is visible. The visibility of aan is the sound
        ' switch.
        If aan.Visible = True Then
            ' The path is absolute and the same for every matching branch, so the clip depends on
            ' neither the step that matched nor the box that was filled.
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed3.wav"
        End If

    End Sub

End Class
