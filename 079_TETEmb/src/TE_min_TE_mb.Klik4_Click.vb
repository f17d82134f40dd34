' Handles presses of the Klik4 button as one step of a guided sequence whose position is kept as
' text in the counter labels lbTel1 to lbTel6 and lbTel9. Each press is compared against a fixed
' list of expected counter values, and the first match moves that counter on, writes "4" into one
' target control and reveals goed indicators. When no counter holds a listed value, the press
' counts as wrong: the fout indicators and foutx are shown and the handler returns early. The
' counters are shared form state that this handler reads and advances but never moves backwards.
Partial Public Class TE_min_TE_mb
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Only one branch of the ElseIf chain runs per click, so a press moves at most one counter one
    ''' step, even when several counters hold matching values.
    ''' </summary>
    Private Sub Klik4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik4.Click
        ' Counters are compared as exact strings in a fixed order: lbTel1 first, then lbTel2,
        ' lbTel3, lbTel4, lbTel5, lbTel6 and lbTel9. For example, if lbTel1 is "1" and lbTel2 is
        ' "5", this press only moves lbTel1 to "2", and lbTel2 stays at "5" for a later press.
        If lbTel1.Text = "1" Then
            lbTel1.Text = "2"
            t1.Text = "4"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "63" Then
            lbTel1.Text = "64"
            t2.Text = "4"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "65" Then
            lbTel1.Text = "66"
            stap1a.Text = "4"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "73" Then
            lbTel1.Text = "74"
            spl3.Text = "4"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "114" Then
            lbTel1.Text = "115"
            som3a.Text = "4"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "5" Then
            lbTel2.Text = "6"
            stap1a.Text = "4"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "141" Then
            lbTel2.Text = "142"
            t1.Text = "4"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "82" Then
            lbTel2.Text = "83"
            e1.Text = "4"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "23" Then
            lbTel2.Text = "24"
            t2.Text = "4"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "45" Then
            lbTel2.Text = "46"
            stap1a.Text = "4"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "125" Then
            lbTel2.Text = "126"
            stap1a.Text = "4"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "88" Then
            lbTel2.Text = "89"
            som2b.Text = "4"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "109" Then
            lbTel2.Text = "110"
            spl1.Text = "4"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "110" Then
            lbTel2.Text = "111"
            spl3.Text = "4"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "52" Then
            lbTel2.Text = "61"
            som3b.Text = "4"
            goed3a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "13" Then
            lbTel3.Text = "14"
            t3c.Text = "4"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "15" Then
            lbTel3.Text = "16"
            t3d.Text = "4"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "141" Then
            lbTel3.Text = "142"
            t2a.Text = "4"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "63" Then
            lbTel3.Text = "64"
            t3a.Text = "4"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "103" Then
            lbTel3.Text = "104"
            t3a.Text = "4"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "64" Then
            lbTel3.Text = "65"
            e3a.Text = "4"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "124" Then
            lbTel3.Text = "125"
            e3a.Text = "4"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "65" Then
            lbTel3.Text = "66"
            t1b.Text = "4"
            goed1b.Visible = True
        ElseIf lbTel3.Text = "105" Then
            lbTel3.Text = "106"
            t1b.Text = "4"
            goed1b.Visible = True
        ElseIf lbTel3.Text = "66" Then
            lbTel3.Text = "67"
            e1b.Text = "4"
            goed2b.Visible = True
        ElseIf lbTel3.Text = "126" Then
            lbTel3.Text = "127"
            e1b.Text = "4"
            goed2b.Visible = True
        ElseIf lbTel3.Text = "67" Then
            lbTel3.Text = "68"
            e2b.Text = "4"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "127" Then
            lbTel3.Text = "128"
            e2b.Text = "4"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "68" Then
            lbTel3.Text = "69"
            t3b.Text = "4"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "108" Then
            lbTel3.Text = "109"
            t3b.Text = "4"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "70" Then
            lbTel3.Text = "71"
            t1c.Text = "4"
            goed2b.Visible = True
        ElseIf lbTel3.Text = "110" Then
            lbTel3.Text = "111"
            t1c.Text = "4"
            goed2b.Visible = True
        ElseIf lbTel3.Text = "72" Then
            lbTel3.Text = "73"
            e2c.Text = "4"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "1" Then
            lbTel4.Text = "2"
            t2a.Text = "4"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "161" Then
            lbTel4.Text = "162"
            t2a.Text = "4"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "43" Then
            lbTel4.Text = "44"
            t3a.Text = "4"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "84" Then
            lbTel4.Text = "85"
            e3a.Text = "4"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "45" Then
            lbTel4.Text = "46"
            t1b.Text = "4"
            goed1b.Visible = True
        ElseIf lbTel4.Text = "86" Then
            lbTel4.Text = "87"
            e1b.Text = "4"
            goed2b.Visible = True
        ElseIf lbTel4.Text = "87" Then
            lbTel4.Text = "88"
            e2b.Text = "4"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "48" Then
            lbTel4.Text = "49"
            t3b.Text = "4"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "189" Then
            lbTel4.Text = "190"
            e3b.Text = "4"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "50" Then
            lbTel4.Text = "51"
            t3d.Text = "4"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "191" Then
            lbTel4.Text = "201"
            e3d.Text = "4"
            goed3b.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "21" Then
            lbTel5.Text = "22"
            fase1a.Text = "4"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "31" Then
            lbTel5.Text = "32"
            fase1a.Text = "4"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "22" Then
            lbTel5.Text = "23"
            fase2a.Text = "4"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "23" Then
            lbTel5.Text = "24"
            fase1b.Text = "4"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "33" Then
            lbTel5.Text = "34"
            fase1b.Text = "4"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "65" Then
            lbTel5.Text = "66"
            fase1c.Text = "4"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "85" Then
            lbTel5.Text = "86"
            fase1c.Text = "4"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "61" Then
            lbTel6.Text = "62"
            fase1a.Text = "4"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "81" Then
            lbTel6.Text = "82"
            fase1a.Text = "4"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "22" Then
            lbTel6.Text = "23"
            fase2a.Text = "4"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "63" Then
            lbTel6.Text = "64"
            fase1c.Text = "4"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "83" Then
            lbTel6.Text = "84"
            fase1c.Text = "4"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "10" Then
            lbTel9.Text = "10-"
            tien.Text = "4"
            goed1d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "14" Then
            lbTel9.Text = "14-"
            tien.Text = "4"
            goed1d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "15" Then
            lbTel9.Text = "15-"
            tien.Text = "4"
            goed1d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "18" Then
            lbTel9.Text = "18-"
            tien.Text = "4"
            goed1d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "28" Then
            lbTel9.Text = "28-"
            tien.Text = "4"
            goed1d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "37" Then
            lbTel9.Text = "37-"
            tien.Text = "4"
            goed1d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "38" Then
            lbTel9.Text = "38-"
            tien.Text = "4"
            goed1d.Visible = True
            goedx.Visible = True
        Else
            ' The error and goed indicators are only ever made visible in this handler; nothing
            ' here hides them again.
            fout1a.Visible = True
            fout1b.Visible = True
            fout1c.Visible = True
            fout1d.Visible = True
            foutx.Visible = True
            Exit Sub
        End If

        ' Runs only after a right answer; a wrong one leaves the Sub in the Else branch. While
        ' aan is visible, the file is set on every right press.
        If aan.Visible = True Then
            ' The URL is a fixed absolute path, so the sound can only load on a machine where that
            ' file exists.
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed3.wav"
        End If
    End Sub

End Class
