' Handles the on-screen digit keys 4 and 5 for an exercise form whose progress is kept only in the
' text of the counter labels lbTel1 to lbTel6 and lbTel9. Each press walks an If/ElseIf chain. The
' first counter whose text equals a listed value decides which answer box gets the digit, what
' that counter becomes, and which goed mark appears. Both handlers read and write the same labels,
' so a value one key leaves behind can be the value the other key expects: key 5 turns lbTel1 "15"
' into "21", and key 4 is the key listed for "21". A press that matches nothing shows every fout
' mark and returns before the sound line.
Partial Public Class TE_plus_TE_mb
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The chain is tested top to bottom and stops at the first match. lbTel1 therefore wins over
    ''' lbTel2, lbTel2 over lbTel3, and so on. If two counters held listed values at once, only the
    ''' earlier one would advance. Each matching press changes exactly one counter and one answer
    ''' box.
    ''' </summary>
    Private Sub Klik4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik4.Click
        ' These are exact string comparisons on label text, so "21" must match character for
        ' character. The same text on another label, such as lbTel5 "21", is a separate state
        ' handled by its own branch. Most steps add one to the counter; here "21" becomes "22"
        ' after t1 receives 4.
        If lbTel1.Text = "21" Then
            lbTel1.Text = "22"
            t1.Text = "4"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "42" Then
            lbTel1.Text = "43"
            e1.Text = "4"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "48" Then
            lbTel1.Text = "49"
            som1b.Text = "4"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "30" Then
            lbTel1.Text = "31"
            spl2.Text = "4"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "110" Then
            lbTel1.Text = "111"
            spl2.Text = "4"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "2" Then
            lbTel2.Text = "3"
            e1.Text = "4"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "8" Then
            lbTel2.Text = "9"
            som2b.Text = "4"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "41" Then
            lbTel2.Text = "42"
            t1.Text = "4"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "43" Then
            lbTel2.Text = "44"
            t2.Text = "4"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "25" Then
            lbTel2.Text = "26"
            stap1a.Text = "4"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "65" Then
            lbTel2.Text = "66"
            stap1a.Text = "4"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "69" Then
            lbTel2.Text = "70"
            spl1.Text = "4"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "70" Then
            lbTel2.Text = "71"
            spl3.Text = "4"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "32" Then
            lbTel2.Text = "41"
            som3b.Text = "4"
            goed3a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "4" Then
            lbTel3.Text = "5"
            e3a.Text = "4"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "6" Then
            lbTel3.Text = "7"
            e1b.Text = "4"
            goed2b.Visible = True
        ElseIf lbTel3.Text = "61" Then
            lbTel3.Text = "62"
            t2a.Text = "4"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "107" Then
            lbTel3.Text = "108"
            e2b.Text = "4"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "72" Then
            lbTel3.Text = "73"
            e2c.Text = "4"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "74" Then
            lbTel3.Text = "75"
            e3c.Text = "4"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "76" Then
            lbTel3.Text = "81"
            e3d.Text = "4"
            goed3b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "1" Then
            lbTel4.Text = "2"
            t2a.Text = "4"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "9" Then
            lbTel4.Text = "10"
            e3b.Text = "4"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "11" Then
            lbTel4.Text = "21"
            e3d.Text = "4"
            goed3b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "41" Then
            lbTel4.Text = "42"
            t2a.Text = "4"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "61" Then
            lbTel4.Text = "62"
            t2a.Text = "4"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "27" Then
            lbTel4.Text = "28"
            e2b.Text = "4"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "87" Then
            lbTel4.Text = "88"
            e2b.Text = "4"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "49" Then
            lbTel4.Text = "50"
            e3b.Text = "4"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "51" Then
            lbTel4.Text = "61"
            e3d.Text = "4"
            goed3b.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "21" Then
            lbTel5.Text = "22"
            fase1a.Text = "4"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "12" Then
            lbTel5.Text = "13"
            fase2a.Text = "4"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "62" Then
            lbTel5.Text = "63"
            fase2a.Text = "4"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "76" Then
            lbTel5.Text = "81"
            fase2c.Text = "4"
            goed3c.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "86" Then
            lbTel5.Text = "91"
            fase2c.Text = "4"
            goed3c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "4" Then
            lbTel6.Text = "11"
            fase2c.Text = "4"
            goed3c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "62" Then
            lbTel6.Text = "63"
            fase2a.Text = "4"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "74" Then
            lbTel6.Text = "81"
            fase2c.Text = "4"
            goed3c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "84" Then
            lbTel6.Text = "91"
            fase2c.Text = "4"
            goed3c.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "15-" Then
            lbTel9.Text = "16"
            Een.Text = "4"
            goed2d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "18-" Then
            lbTel9.Text = "19"
            Een.Text = "4"
            goed2d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "29-" Then
            lbTel9.Text = "30"
            Een.Text = "4"
            goed2d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "31-" Then
            lbTel9.Text = "32"
            Een.Text = "4"
            goed2d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "33-" Then
            lbTel9.Text = "34"
            Een.Text = "4"
            goed2d.Visible = True
            goedx.Visible = True

        Else
            ' This is reached when no counter holds any value listed for key 4. All four fout
            ' marks show together because the chain does not know which group was expected.
            fout1a.Visible = True : fout1b.Visible = True : fout1c.Visible = True : fout1d.Visible = True
            foutx.Visible = True
            ' No counter changes on this path, so the same state stays in place for another try.
            ' Leaving here also keeps the sound line below from running.
            Exit Sub
        End If
        ' This runs after every correct branch, as the wrong-answer one leaves the Sub first, so any
        ' correct press plays this same file while aan is visible. aan serves as the sound-on
        ' switch. Assigning URL hands the file to the Windows Media Player control, which loads it.
        If aan.Visible = True Then audio.URL = ("C:\Cyrono-cd\Geluiden\Media\goed3.wav")
    End Sub

    ''' <summary>
    ''' Key 5 uses its own table of counter values. For each label, no value appears in both this
    ''' chain and key 4's chain, so in any one counter state only one of the two keys can advance
    ''' that counter. Any other press of these two keys falls to the Else branch.
    ''' </summary>
    Private Sub Klik5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik5.Click
        ' Traces across both handlers: key 4 turns lbTel1 "42" into "43", and here "43" becomes
        ' "44" with t2 set to 5. Likewise "109" becomes "110" here, and "110" is then listed under
        ' key 4.
        If lbTel1.Text = "13" Then
            lbTel1.Text = "14"
            spl3.Text = "5"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "15" Then
            lbTel1.Text = "21"
            som3b.Text = "5"
            goed3a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "101" Then
            lbTel1.Text = "102"
            t1.Text = "5"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "43" Then
            lbTel1.Text = "44"
            t2.Text = "5"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "45" Then
            lbTel1.Text = "46"
            stap1a.Text = "5"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "104" Then
            lbTel1.Text = "105"
            e2.Text = "5"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "109" Then
            lbTel1.Text = "110"
            spl1.Text = "5"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "61" Then
            lbTel2.Text = "62"
            t1.Text = "5"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "82" Then
            lbTel2.Text = "83"
            e1.Text = "5"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "144" Then
            lbTel2.Text = "145"
            e2.Text = "5"
            goed2a.Visible = True
            goedx.Visible = True

        ElseIf lbTel2.Text = "45" Then
            lbTel2.Text = "46"
            stap1a.Text = "5"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "88" Then
            lbTel2.Text = "89"
            som2b.Text = "5"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "149" Then
            lbTel2.Text = "150"
            spl1.Text = "5"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "150" Then
            lbTel2.Text = "151"
            spl3.Text = "5"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "112" Then
            lbTel2.Text = "121"
            som3b.Text = "5"
            goed3a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "1" Then
            lbTel3.Text = "2"
            t2a.Text = "5"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "43" Then
            lbTel3.Text = "44"
            t3a.Text = "5"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "124" Then
            lbTel3.Text = "125"
            e3a.Text = "5"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "45" Then
            lbTel3.Text = "46"
            t1b.Text = "5"
            goed1b.Visible = True

        ElseIf lbTel3.Text = "126" Then
            lbTel3.Text = "127"
            e1b.Text = "5"
            goed2b.Visible = True


        ElseIf lbTel3.Text = "127" Then
            lbTel3.Text = "128"
            e2b.Text = "5"
            goed1b.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "4" Then
            lbTel4.Text = "5"
            e3a.Text = "5"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "6" Then
            lbTel4.Text = "7"
            e1b.Text = "5"
            goed2b.Visible = True

        ElseIf lbTel4.Text = "81" Then
            lbTel4.Text = "82"
            t2a.Text = "5"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "104" Then
            lbTel4.Text = "105"
            e3a.Text = "5"
            goed2b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "106" Then
            lbTel4.Text = "107"
            e1b.Text = "5"
            goed2b.Visible = True

        ElseIf lbTel4.Text = "167" Then
            lbTel4.Text = "168"
            e2b.Text = "5"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "129" Then
            lbTel4.Text = "130"
            e3b.Text = "5"
            goed1b.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "131" Then
            lbTel4.Text = "141"
            e3d.Text = "5"
            goed3b.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "6" Then
            lbTel5.Text = "11"
            fase2c.Text = "5"
            goed3c.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "11" Then
            lbTel5.Text = "12"
            fase1a.Text = "5"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "51" Then
            lbTel5.Text = "52"
            fase1a.Text = "5"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "22" Then
            lbTel5.Text = "23"
            fase2a.Text = "5"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "52" Then
            lbTel5.Text = "53"
            fase2a.Text = "5"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "23" Then
            lbTel5.Text = "24"
            fase1b.Text = "5"
            goed1c.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "25" Then
            lbTel5.Text = "26"
            fase1c.Text = "5"
            goed1c.Visible = True
            goedx.Visible = True

        ElseIf lbTel6.Text = "2" Then
            lbTel6.Text = "3"
            fase2a.Text = "5"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "22" Then
            lbTel6.Text = "23"
            fase2a.Text = "5"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "52" Then
            lbTel6.Text = "53"
            fase2a.Text = "5"
            goed2c.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "14" Then
            lbTel6.Text = "21"
            fase2c.Text = "5"
            goed3c.Visible = True
            goedx.Visible = True

        ElseIf lbTel9.Text = "17" Then
            lbTel9.Text = "17-"
            tien.Text = "5"
            goed1d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "28" Then
            lbTel9.Text = "28-"
            tien.Text = "5"
            goed1d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "1-" Then
            lbTel9.Text = "2"
            Een.Text = "5"
            goed2d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "24-" Then
            lbTel9.Text = "25"
            Een.Text = "5"
            goed2d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "27-" Then
            lbTel9.Text = "28"
            Een.Text = "5"
            goed2d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "34-" Then
            lbTel9.Text = "35"
            Een.Text = "5"
            goed2d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "36-" Then
            lbTel9.Text = "37"
            Een.Text = "5"
            goed2d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "40-" Then
            lbTel9.Text = "100"
            Een.Text = "5"
            goed3d.Visible = True
            goedx.Visible = True

        Else
            ' As with key 4, an unmatched press marks all four groups wrong, whichever counter was
            ' active.
            fout1a.Visible = True : fout1b.Visible = True : fout1c.Visible = True : fout1d.Visible = True
            foutx.Visible = True
            ' Returning here leaves every counter unchanged and skips the sound line, so only
            ' matched presses can play goed3.wav.
            Exit Sub
        End If
        If aan.Visible = True Then audio.URL = ("C:\Cyrono-cd\Geluiden\Media\goed3.wav")
    End Sub


End Class
