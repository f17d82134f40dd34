' Handles a click on Klik1 by testing the texts of lbTel1 to lbTel6 and then lbTel9, in that
' order, against fixed values and acting only on the first match. A match moves that label on to
' its next text, writes "1" into one answer label and shows one goed marker, and in most branches
' goedx as well. When aan is visible, it then sets audio.URL to a fixed wav path. When nothing
' matches, the five fout markers are shown and the handler returns before the sound step. Each
' label's text is both the state read on this click and the state left for the next one, and
' nothing here ever hides a marker again.
Partial Public Class TE_min_TE_mb
    Inherits System.Windows.Forms.Form

    Private Sub Klik1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik1.Click
        ' Only one branch runs per click. Because earlier labels are tested first, a value there
        ' wins: with lbTel1 and lbTel3 both at "93", only lbTel1 moves to "94" and lbTel3 keeps
        ' its text.
        If lbTel1.Text = "14" Then
            ' No lbTel1 case matches a text this block writes, so after "14" becomes "15" a second
            ' click at once falls through to the later labels or to the error branch.
            lbTel1.Text = "15"
            som3a.Text = "1"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "22" Then
            lbTel1.Text = "23"
            e1.Text = "1"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "28" Then
            lbTel1.Text = "29"
            som1b.Text = "1"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "30" Then
            lbTel1.Text = "31"
            spl2.Text = "1"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "93" Then
            lbTel1.Text = "94"
            spl3.Text = "1"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "54" Then
            lbTel1.Text = "55"
            ' Texts 14, 54 and 74 give the same result: som3a is set and goed2a is shown. Only the
            ' text written back into lbTel1 differs.
            som3a.Text = "1"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "74" Then
            lbTel1.Text = "75"
            som3a.Text = "1"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "9" Then
            ' Cases 9 and 10 chain. A click at "9" leaves "10", which is itself a case, so a
            ' second click is also accepted: it fills spl3, shows goed2a and leaves "11", which no
            ' case matches. Cases 49 and 50 chain the same way.
            lbTel2.Text = "10"
            spl1.Text = "1"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "10" Then
            lbTel2.Text = "11"
            spl3.Text = "1"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "103" Then
            lbTel2.Text = "104"
            t2.Text = "1"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "147" Then
            lbTel2.Text = "148"
            som2a.Text = "1"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "49" Then
            lbTel2.Text = "50"
            spl1.Text = "1"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "50" Then
            lbTel2.Text = "51"
            spl3.Text = "1"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "151" Then
            lbTel2.Text = "152"
            som3a.Text = "1"
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "61" Then
            lbTel3.Text = "62"
            t2a.Text = "1"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "112" Then
            lbTel3.Text = "113"
            e2c.Text = "1"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "33" Then
            ' The lbTel3 cases 33 and 93 both fill t3c, and the cases 35 and 95 both fill t3d.
            ' Each value of a pair is 60 above the other and shows goed1b.
            lbTel3.Text = "34"
            t3c.Text = "1"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "93" Then
            lbTel3.Text = "94"
            t3c.Text = "1"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "35" Then
            lbTel3.Text = "36"
            t3d.Text = "1"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "95" Then
            lbTel3.Text = "96"
            t3d.Text = "1"
            goed1b.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "23" Then
            ' Most lbTel4 cases come in pairs 100 apart with the same effect: 23/123, 25/125,
            ' 28/128, 30/130 and 47/147. The cases 104/164 and 106/166 pair 60 apart.
            lbTel4.Text = "24"
            t3a.Text = "1"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "123" Then
            lbTel4.Text = "124"
            t3a.Text = "1"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "104" Then
            lbTel4.Text = "105"
            e3a.Text = "1"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "164" Then
            lbTel4.Text = "165"
            e3a.Text = "1"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "25" Then
            lbTel4.Text = "26"
            ' The branches for 25, 125, 106 and 166 show only goed1b or goed2b and leave goedx as
            ' it was, unlike the other branches of the chain.
            t1b.Text = "1"
            goed1b.Visible = True
        ElseIf lbTel4.Text = "125" Then
            lbTel4.Text = "126"
            t1b.Text = "1"
            goed1b.Visible = True
        ElseIf lbTel4.Text = "106" Then
            lbTel4.Text = "107"
            e1b.Text = "1"
            goed2b.Visible = True
        ElseIf lbTel4.Text = "166" Then
            lbTel4.Text = "167"
            e1b.Text = "1"
            goed2b.Visible = True
        ElseIf lbTel4.Text = "47" Then
            lbTel4.Text = "48"
            e2b.Text = "1"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "147" Then
            lbTel4.Text = "148"
            e2b.Text = "1"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "28" Then
            lbTel4.Text = "29"
            t3b.Text = "1"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "128" Then
            lbTel4.Text = "129"
            t3b.Text = "1"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "30" Then
            lbTel4.Text = "31"
            t3d.Text = "1"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "130" Then
            lbTel4.Text = "131"
            t3d.Text = "1"
            goed2b.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "62" Then
            ' Both lbTel5 and lbTel6 have a "62" case. Since lbTel5 is tested first, a click with
            ' both at "62" advances only lbTel5, and lbTel6 waits for a later click.
            lbTel5.Text = "63"
            fase2a.Text = "1"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "45" Then
            lbTel5.Text = "46"
            fase1c.Text = "1"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "95" Then
            lbTel5.Text = "96"
            fase1c.Text = "1"
            goed1c.Visible = True
            goedx.Visible = True


        ElseIf lbTel6.Text = "41" Then
            ' The lbTel6 cases 41 and 91 both fill fase1a, and the cases 43 and 93 both fill
            ' fase1c, each with goed1c.
            lbTel6.Text = "42"
            fase1a.Text = "1"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "91" Then
            lbTel6.Text = "92"
            fase1a.Text = "1"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "62" Then
            lbTel6.Text = "63"
            fase2a.Text = "1"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "43" Then
            lbTel6.Text = "44"
            fase1c.Text = "1"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "93" Then
            lbTel6.Text = "94"
            fase1c.Text = "1"
            goed1c.Visible = True
            goedx.Visible = True

        ElseIf lbTel9.Text = "3" Then
            ' Instead of counting on, a matched lbTel9 gets "-" appended, so "24" becomes "24-".
            ' No case ends in "-", so the same text can't match twice. A further click with no
            ' other label matching goes to the error branch. Every lbTel9 case writes tien and
            ' shows goed1d.
            lbTel9.Text = "3-"
            tien.Text = "1"
            goed1d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "9" Then
            lbTel9.Text = "9-"
            tien.Text = "1"
            goed1d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "17" Then
            lbTel9.Text = "17-"
            tien.Text = "1"
            goed1d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "24" Then
            lbTel9.Text = "24-"
            tien.Text = "1"
            goed1d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "25" Then
            lbTel9.Text = "25-"
            tien.Text = "1"
            goed1d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "26" Then
            lbTel9.Text = "26-"
            tien.Text = "1"
            goed1d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "29" Then
            lbTel9.Text = "29-"
            tien.Text = "1"
            goed1d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "30" Then
            lbTel9.Text = "30-"
            tien.Text = "1"
            goed1d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "31" Then
            lbTel9.Text = "31-"
            tien.Text = "1"
            goed1d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "35" Then
            lbTel9.Text = "35-"
            tien.Text = "1"
            goed1d.Visible = True
            goedx.Visible = True

        Else
            ' Reached for any text not listed above, including an empty one. All counters and
            ' answer labels keep their texts, so the same click state can be tried again.
            fout1a.Visible = True
            fout1b.Visible = True
            fout1c.Visible = True
            fout1d.Visible = True
            foutx.Visible = True
            Exit Sub
        End If
        ' This check runs after the chain only on a right answer; a wrong one leaves the Sub before
        ' it. A visible aan stands for sound switched on.
        If aan.Visible = True Then
            ' The same fixed path is set for every accepted click, whichever branch matched. With
            ' aan hidden, audio.URL is left as it was.
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed3.wav"
        End If

    End Sub


End Class
