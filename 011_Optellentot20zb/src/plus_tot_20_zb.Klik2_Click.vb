' Reacts to the pupil pressing the answer key "2". It reads the step codes held as text in lbTel1
' to lbTel5 and finds the first branch whose code matches. That branch writes "2" into the step's
' answer label and advances the code, so the next click is judged against the following step. The
' labels are the only state: a code or digit written here is what a later click, of this key or of
' the "3" key, is compared against, and some lbTel5 steps also depend on the digit already in
' term3a1. Hint branches show a message and leave the code as it is, matched branches end with the
' success sound, and an unmatched click shows the error marks and stops.
Partial Public Class plus_tot_20_zb
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handles the "2" answer. The lbTel labels hold the current stage as text, and each branch
    ''' matching a stage writes "2" into the field for that step, shows a correct mark and moves the
    ''' stage on by one. One click advances at most one stage, because only the first matching
    ''' branch of the ElseIf chain runs.
    ''' </summary>
    Private Sub Klik2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Klik2.Click
        ' Order matters: lbTel1 is tested before lbTel2, lbTel2 before lbTel3, and so on. While
        ' lbTel1 holds a listed code, the stages in the other labels are never reached.
        If lbTel1.Text = "22" Then
            ' No lbTel1 branch in this handler takes "23", so pressing "2" again right after this
            ' step is judged by lbTel2 to lbTel5 and, if none of them match, gets the error marks.
            lbTel1.Text = "23"
            ' The answer is stored as text, and later checks on these fields compare text, such as
            ' term3a1.Text = "6".
            termE1a1.Text = "2"
            goed2a.Visible = True
            paars1.Visible = True
            paars2.Visible = True
            paars3.Visible = True
            paars4.Visible = True
            paars5.Visible = True
            paars6.Visible = True
            ' At stage 22 all seven purple highlights are shown, while at stage 72 only paars1 to
            ' paars3 are.
            paars7.Visible = True
        ElseIf lbTel1.Text = "24" Then
            ' Besides goed2a this step also shows goedx, which the "22" and "72" steps do not.
            lbTel1.Text = "25"
            term1b1.Text = "2"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "72" Then
            ' Stage "72" fills the same termE1a1 field as stage "22", and the "74" branch that
            ' follows mirrors "24", so the two code ranges run parallel steps.
            lbTel1.Text = "73"
            termE1a1.Text = "2"
            goed2a.Visible = True
            paars1.Visible = True
            paars2.Visible = True
            paars3.Visible = True
        ElseIf lbTel1.Text = "74" Then
            lbTel1.Text = "75"
            term1b1.Text = "2"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "13" Then
            ' Trace: code "13" becomes "14", and the "14" branch just below matches the next "2",
            ' so a repeated press gets the hint instead of another answer.
            lbTel1.Text = "14"
            term1a2.Text = "2"
            goed1a.Visible = True
        ElseIf lbTel1.Text = "14" Then
            ' This is a hint branch: lbTel1 keeps "14", so each further "2" shows the hint again.
            ' It is the only hint branch in this handler that also makes raad0 visible; the
            ' lbTel2, lbTel3 and lbTel4 hints change its text alone.
            goed2a.Visible = False
            raad4.Visible = False
            raad0.Visible = True
            ' The name typed in tbNaam is put into the hint as it stands.
            raad0.Text = "Dat kan ook, " & tbNaam.Text & " !"
            raad0b.Text = "Maar hier nemen we de eenheden bij de tien."
        ElseIf lbTel1.Text = "15" Then
            ' No lbTel1 branch takes "16", so from here a further "2" is judged by the later
            ' labels.
            lbTel1.Text = "16"
            term1b2.Text = "2"
            goed1a.Visible = True
            Geel9.Visible = True
            Geel8.Visible = True
            ' Geel9 and Geel8 are made visible and turned magenta, and paars1 and paars2 are
            ' hidden.
            Geel9.BackColor = Color.Magenta
            Geel8.BackColor = Color.Magenta
            ' Only paars1 and paars2 are hidden; any of paars3 to paars7 shown by an earlier step
            ' stay on screen.
            paars1.Visible = False
            paars2.Visible = False
            goedx.Visible = True
        ElseIf lbTel2.Text = "21" Then
            ' Like lbTel1 stage "22", this lights all seven paars labels, but it fills term1a2 and
            ' shows goed1a instead of termE1a1 and goed2a.
            lbTel2.Text = "22"
            term1a2.Text = "2"
            goed1a.Visible = True
            paars1.Visible = True
            paars2.Visible = True
            paars3.Visible = True
            paars4.Visible = True
            paars5.Visible = True
            paars6.Visible = True
            paars7.Visible = True
        ElseIf lbTel2.Text = "25" Then
            ' Hint branch for lbTel2 "25": the code is left unchanged and raad0 only gets new
            ' text, so the hint shows only if raad0 is already visible.
            goed1a.Visible = False
            raad4.Visible = False
            raad0.Text = "Dat kan ook, " & tbNaam.Text & " !"
            raad0b.Text = "Maar hier nemen we de eenheden bij de tien."
        ElseIf lbTel2.Text = "26" Then
            ' This step uses the same magenta Geel9 and Geel8 marking as lbTel1 stage "15", but it
            ' leaves paars1 and paars2 as they are.
            lbTel2.Text = "27"
            term1b2.Text = "2"
            goed2a.Visible = True
            Geel9.Visible = True
            Geel8.Visible = True
            Geel9.BackColor = Color.Magenta
            Geel8.BackColor = Color.Magenta
            goedx.Visible = True
        ElseIf lbTel2.Text = "13" Then
            ' lbTel2 "14" has no branch in this handler, so a second "2" here does not reach a
            ' hint the way lbTel1 "14" does; it falls through to lbTel3 and beyond.
            lbTel2.Text = "14"
            termE1a1.Text = "2"
            goed1a.Visible = True
        ElseIf lbTel2.Text = "15" Then
            lbTel2.Text = "16"
            term1b1.Text = "2"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "73" Then
            ' Codes "73" and "75" repeat the "13" and "15" steps on the same termE1a1 and term1b1
            ' fields.
            lbTel2.Text = "74"
            termE1a1.Text = "2"
            goed1a.Visible = True
        ElseIf lbTel2.Text = "75" Then
            lbTel2.Text = "76"
            term1b1.Text = "2"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "14" Then
            ' This is the hint for lbTel3 "14", which the "13" branch further down produces. The
            ' order of branches on one label does not matter, since a label holds only one code at
            ' a time.
            goed2b.Visible = False
            raad4.Visible = False
            raad0.Text = "Dat kan ook, " & tbNaam.Text & " !"
            raad0b.Text = "Maar hier nemen we de eenheden bij de tien."
        ElseIf lbTel3.Text = "22" Then
            lbTel3.Text = "23"
            ' Neither "23" nor "25" has an lbTel3 branch here, so these steps hand the next "2" to
            ' the later labels.
            splits2a1.Text = "2"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "24" Then
            lbTel3.Text = "25"
            term2a1.Text = "2"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "30" Then
            ' Code "30" shows goed3b rather than goed2b, as lbTel4 "10" does.
            lbTel3.Text = "31"
            termE2a1.Text = "2"
            goed3b.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "13" Then
            lbTel3.Text = "14"
            splits2a2.Text = "2"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "15" Then
            lbTel3.Text = "16"
            term2a2.Text = "2"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "19" Then
            ' Stage codes are compared as strings, so "20-" is a different stage from "20".
            lbTel3.Text = "20-"
            term2a5.Text = "2"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "4" Then
            ' This is the hint for lbTel4 "4". The "3" branch right after moves lbTel4 to "4", so
            ' a second "2" on that step lands here and keeps landing here.
            goed2b.Visible = False
            raad4.Visible = False
            raad0.Text = "Dat kan ook, " & tbNaam.Text & " !"
            raad0b.Text = "Maar hier nemen we de eenheden bij de tien."
        ElseIf lbTel4.Text = "3" Then
            lbTel4.Text = "4"
            term2b3.Text = "2"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "5" Then
            lbTel4.Text = "6"
            term2a2.Text = "2"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "10" Then
            lbTel4.Text = "11"
            term2b4.Text = "2"
            goed3b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "22" Then
            lbTel4.Text = "23"
            termE2b1.Text = "2"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "24" Then
            lbTel4.Text = "25"
            term2a1.Text = "2"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "30-" Then
            ' The dashed code "30-" becomes plain "30". lbTel4 has no "30" branch in this handler,
            ' though lbTel3 does, and the two labels are tested separately.
            lbTel4.Text = "30"
            termE2b2.Text = "2"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "21" Then
            ' In the first lbTel5 block, each code ending in 1 writes "2" into term3a1 and steps
            ' to the code ending in 2; for example, "121" becomes "122".
            lbTel5.Text = "22"
            term3a1.Text = "2"
            goed1c.Visible = True
        ElseIf lbTel5.Text = "31" Then
            lbTel5.Text = "32"
            term3a1.Text = "2"
            goed1c.Visible = True
        ElseIf lbTel5.Text = "121" Then
            lbTel5.Text = "122"
            term3a1.Text = "2"
            goed1c.Visible = True
        ElseIf lbTel5.Text = "131" Then
            lbTel5.Text = "132"
            term3a1.Text = "2"
            goed1c.Visible = True
        ElseIf lbTel5.Text = "141" Then
            lbTel5.Text = "142"
            term3a1.Text = "2"
            goed1c.Visible = True
        ElseIf lbTel5.Text = "161" Then
            lbTel5.Text = "162"
            term3a1.Text = "2"
            goed1c.Visible = True
        ElseIf lbTel5.Text = "181" Then
            lbTel5.Text = "182"
            term3a1.Text = "2"
            goed1c.Visible = True
        ElseIf lbTel5.Text = "201" Then
            lbTel5.Text = "202"
            term3a1.Text = "2"
            goed1c.Visible = True
        ElseIf lbTel5.Text = "231" Then
            lbTel5.Text = "232"
            term3a1.Text = "2"
            goed1c.Visible = True
        ElseIf lbTel5.Text = "241" Then
            lbTel5.Text = "242"
            term3a1.Text = "2"
            goed1c.Visible = True
        ElseIf lbTel5.Text = "251" Then
            lbTel5.Text = "252"
            term3a1.Text = "2"
            goed1c.Visible = True
        ElseIf lbTel5.Text = "261" Then
            lbTel5.Text = "262"
            term3a1.Text = "2"
            goed1c.Visible = True
        ElseIf lbTel5.Text = "281" Then
            lbTel5.Text = "282"
            term3a1.Text = "2"
            goed1c.Visible = True
        ElseIf lbTel5.Text = "301" Then
            lbTel5.Text = "302"
            term3a1.Text = "2"
            goed1c.Visible = True
        ElseIf lbTel5.Text = "311" Then
            lbTel5.Text = "312"
            term3a1.Text = "2"
            goed1c.Visible = True
        ElseIf lbTel5.Text = "321" Then
            lbTel5.Text = "322"
            term3a1.Text = "2"
            goed1c.Visible = True
        ElseIf lbTel5.Text = "341" Then
            lbTel5.Text = "342"
            term3a1.Text = "2"
            goed1c.Visible = True
        ElseIf lbTel5.Text = "381" Then
            lbTel5.Text = "382"
            term3a1.Text = "2"
            goed1c.Visible = True
        ElseIf lbTel5.Text = "391" Then
            lbTel5.Text = "392"
            term3a1.Text = "2"
            goed1c.Visible = True
        ElseIf lbTel5.Text = "22" And term3a1.Text = "6" Then
            ' In the second block, a code ending in 2 is accepted only when term3a1 holds a set
            ' digit. Trace: after "21" this handler leaves term3a1 at "2" and the code at "22".
            ' Another "2" then fails this "6" test and, if lbTel1 to lbTel4 match nothing, shows
            ' the error marks.
            lbTel5.Text = "23"
            term3a2.Text = "2"
            goed2c.Visible = True
        ElseIf lbTel5.Text = "32" And term3a1.Text = "6" Then
            lbTel5.Text = "33"
            term3a2.Text = "2"
            goed2c.Visible = True
        ElseIf lbTel5.Text = "122" And term3a1.Text = "3" Then
            lbTel5.Text = "123"
            term3a2.Text = "2"
            goed2c.Visible = True
        ElseIf lbTel5.Text = "132" And term3a1.Text = "3" Then
            lbTel5.Text = "133"
            term3a2.Text = "2"
            goed2c.Visible = True
        ElseIf lbTel5.Text = "142" And term3a1.Text = "3" Then
            lbTel5.Text = "143"
            term3a2.Text = "2"
            goed2c.Visible = True
        ElseIf lbTel5.Text = "162" And term3a1.Text = "6" Then
            lbTel5.Text = "163"
            term3a2.Text = "2"
            goed2c.Visible = True
        ElseIf lbTel5.Text = "182" And term3a1.Text = "1" Then
            lbTel5.Text = "183"
            term3a2.Text = "2"
            goed2c.Visible = True
        ElseIf lbTel5.Text = "232" And term3a1.Text = "7" Then
            lbTel5.Text = "233"
            term3a2.Text = "2"
            goed2c.Visible = True
        ElseIf lbTel5.Text = "242" And term3a1.Text = "4" Then
            lbTel5.Text = "243"
            term3a2.Text = "2"
            goed2c.Visible = True
        ElseIf lbTel5.Text = "252" And term3a1.Text = "4" Then
            lbTel5.Text = "253"
            term3a2.Text = "2"
            goed2c.Visible = True
        ElseIf lbTel5.Text = "262" And term3a1.Text = "5" Then
            lbTel5.Text = "263"
            term3a2.Text = "2"
            goed2c.Visible = True
        ElseIf lbTel5.Text = "282" And term3a1.Text = "5" Then
            lbTel5.Text = "283"
            term3a2.Text = "2"
            goed2c.Visible = True
        ElseIf lbTel5.Text = "302" And term3a1.Text = "4" Then
            lbTel5.Text = "303"
            term3a2.Text = "2"
            goed2c.Visible = True
        ElseIf lbTel5.Text = "312" And term3a1.Text = "7" Then
            lbTel5.Text = "313"
            term3a2.Text = "2"
            goed2c.Visible = True
        ElseIf lbTel5.Text = "322" And term3a1.Text = "3" Then
            lbTel5.Text = "323"
            term3a2.Text = "2"
            goed2c.Visible = True
        ElseIf lbTel5.Text = "342" And term3a1.Text = "3" Then
            lbTel5.Text = "343"
            term3a2.Text = "2"
            goed2c.Visible = True
        ElseIf lbTel5.Text = "382" And term3a1.Text = "7" Then
            lbTel5.Text = "383"
            term3a2.Text = "2"
            goed2c.Visible = True
        ElseIf lbTel5.Text = "392" And term3a1.Text = "4" Then
            lbTel5.Text = "393"
            term3a2.Text = "2"
            goed2c.Visible = True
        ElseIf lbTel5.Text = "135" Then
            ' Codes ending in 5 fill termE3a1 and step up by one. For example, "205" becomes
            ' "206", and the next "2" is then matched by the "206" branch in the block below.
            lbTel5.Text = "136"
            termE3a1.Text = "2"
            goed1c.Visible = True
        ElseIf lbTel5.Text = "165" Then
            lbTel5.Text = "166"
            termE3a1.Text = "2"
            goed1c.Visible = True
        ElseIf lbTel5.Text = "205" Then
            lbTel5.Text = "206"
            termE3a1.Text = "2"
            goed1c.Visible = True
        ElseIf lbTel5.Text = "265" Then
            lbTel5.Text = "266"
            termE3a1.Text = "2"
            goed1c.Visible = True
        ElseIf lbTel5.Text = "305" Then
            lbTel5.Text = "306"
            termE3a1.Text = "2"
            goed1c.Visible = True
        ElseIf lbTel5.Text = "315" Then
            lbTel5.Text = "316"
            termE3a1.Text = "2"
            goed1c.Visible = True
        ElseIf lbTel5.Text = "385" Then
            lbTel5.Text = "386"
            termE3a1.Text = "2"
            goed1c.Visible = True
        ElseIf lbTel5.Text = "395" Then
            lbTel5.Text = "396"
            termE3a1.Text = "2"
            goed1c.Visible = True
        ElseIf lbTel5.Text = "26" Then
            ' Codes ending in 6 fill termE3a2 and step up by one; for example, "26" becomes "27".
            ' None of the resulting codes has a branch in this handler.
            lbTel5.Text = "27"
            termE3a2.Text = "2"
            goed2c.Visible = True
        ElseIf lbTel5.Text = "36" Then
            lbTel5.Text = "37"
            termE3a2.Text = "2"
            goed2c.Visible = True
        ElseIf lbTel5.Text = "126" Then
            lbTel5.Text = "127"
            termE3a2.Text = "2"
            goed2c.Visible = True
        ElseIf lbTel5.Text = "146" Then
            lbTel5.Text = "147"
            termE3a2.Text = "2"
            goed2c.Visible = True
        ElseIf lbTel5.Text = "186" Then
            lbTel5.Text = "187"
            termE3a2.Text = "2"
            goed2c.Visible = True
        ElseIf lbTel5.Text = "206" Then
            lbTel5.Text = "207"
            termE3a2.Text = "2"
            goed2c.Visible = True
        ElseIf lbTel5.Text = "236" Then
            lbTel5.Text = "237"
            termE3a2.Text = "2"
            goed2c.Visible = True
        ElseIf lbTel5.Text = "246" Then
            lbTel5.Text = "247"
            termE3a2.Text = "2"
            goed2c.Visible = True
        ElseIf lbTel5.Text = "256" Then
            lbTel5.Text = "257"
            termE3a2.Text = "2"
            goed2c.Visible = True
        ElseIf lbTel5.Text = "286" Then
            lbTel5.Text = "287"
            termE3a2.Text = "2"
            goed2c.Visible = True
        ElseIf lbTel5.Text = "326" Then
            lbTel5.Text = "327"
            termE3a2.Text = "2"
            goed2c.Visible = True
        ElseIf lbTel5.Text = "346" Then
            lbTel5.Text = "347"
            termE3a2.Text = "2"
            goed2c.Visible = True
        ElseIf lbTel5.Text = "202" Then
            ' Code "202" needs no term3a1 check, unlike the other codes ending in 2. Trace: "201"
            ' becomes "202" with term3a1 "2". The second block has no "202" entry, so the next "2"
            ' reaches this branch and moves the code on to "203".
            lbTel5.Text = "203"
            term3a2.Text = "2"
            goed2c.Visible = True
        Else
            ' No lbTel code changes, so the pupil stays on the same step; check marks shown by
            ' earlier clicks are not hidden here.
            fout1a.Visible = True
            fout1b.Visible = True
            fout1c.Visible = True
            foutx.Visible = True
            Exit Sub
        End If

        ' This runs after every branch but the wrong-answer one, hint branches included, so the
        ' same sound plays on each of them. The visibility of aan serves as the sound switch.
        If aan.Visible = True Then audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed2.wav"
    End Sub

End Class
