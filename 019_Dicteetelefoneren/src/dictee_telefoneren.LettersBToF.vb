' Handles clicks on the letter buttons b, c, d and f as steps of a spelling exercise whose
' progress is kept as numeric position counters, stored as label text in lbTel3 through lbTel10.
' Each handler walks one ElseIf chain and compares the counters with the positions at which its
' letter is the expected next one. On the first match it changes that one counter, writes the
' whole prefix spelled so far into one of tb1 to tb5, and usually shows tbx. The pairs
' lbTel3/lbTel7, lbTel4/lbTel8, lbTel5/lbTel9 and lbTel6/lbTel10 accept the same positions and
' words. A press matching no listed position changes no counter or text box and makes fout1b and
' foutx visible.
Partial Public Class dictee_telefoneren
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each branch tests one counter for one exact string, so the order of the chain matters.
    ''' lbTel3 is tested before lbTel5, lbTel6, lbTel7, lbTel9 and lbTel10. If two counters both sit
    ''' at a listed position, only the earlier-tested one moves on in this click.
    ''' </summary>
    Private Sub b_Click(sender As System.Object, e As System.EventArgs) Handles b.Click
        ' Worked case: with lbTel3 at "73", a b press sets it to "74" and replaces tb4 with the
        ' full prefix "geb". The text box is rewritten, not appended to.
        If lbTel3.Text = "73" Then
            lbTel3.Text = "74"
            tb4.Text = "geb"
            tbx.Visible = True
        ElseIf lbTel3.Text = "111" Then
            lbTel3.Text = "112"
            tb1.Text = "b"
            tbx.Visible = True
        ElseIf lbTel3.Text = "151" Then
            lbTel3.Text = "152"
            tb3.Text = "b"
            tbx.Visible = True
        ElseIf lbTel3.Text = "171" Then
            lbTel3.Text = "172"
            tb4.Text = "b"
            tbx.Visible = True
        ElseIf lbTel5.Text = "51" Then
            lbTel5.Text = "52"
            tb3.Text = "b"
            tbx.Visible = True
        ElseIf lbTel5.Text = "71" Then
            lbTel5.Text = "72"
            tb4.Text = "b"
            tbx.Visible = True
        ElseIf lbTel5.Text = "91" Then
            lbTel5.Text = "92"
            tb5.Text = "b"
            tbx.Visible = True
        ElseIf lbTel5.Text = "111" Then
            lbTel5.Text = "112"
            tb1.Text = "b"
            tbx.Visible = True
        ElseIf lbTel6.Text = "14" Then
            lbTel6.Text = "15"
            tb1.Text = "verb"
            tbx.Visible = True
        ElseIf lbTel6.Text = "204" Then
            lbTel6.Text = "205"
            tb5.Text = "mededelingenb"
            tbx.Visible = True
        ElseIf lbTel7.Text = "73" Then
            lbTel7.Text = "74"
            tb4.Text = "geb"
            tbx.Visible = True
        ElseIf lbTel7.Text = "111" Then
            lbTel7.Text = "112"
            tb1.Text = "b"
            tbx.Visible = True
        ElseIf lbTel7.Text = "151" Then
            lbTel7.Text = "152"
            tb3.Text = "b"
            tbx.Visible = True
        ElseIf lbTel7.Text = "171" Then
            lbTel7.Text = "172"
            tb4.Text = "b"
            tbx.Visible = True
        ElseIf lbTel9.Text = "51" Then
            lbTel9.Text = "52"
            tb3.Text = "b"
            tbx.Visible = True
        ElseIf lbTel9.Text = "71" Then
            lbTel9.Text = "72"
            tb4.Text = "b"
            tbx.Visible = True
        ElseIf lbTel9.Text = "91" Then
            lbTel9.Text = "92"
            tb5.Text = "b"
            tbx.Visible = True
        ElseIf lbTel9.Text = "111" Then
            lbTel9.Text = "112"
            tb1.Text = "b"
            tbx.Visible = True
        ElseIf lbTel10.Text = "14" Then
            lbTel10.Text = "15"
            tb1.Text = "verb"
            tbx.Visible = True
        ElseIf lbTel10.Text = "204" Then
            lbTel10.Text = "205"
            tb5.Text = "mededelingenb"
            tbx.Visible = True
        Else
            fout1b.Visible = True
            foutx.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Same scheme for the letter c. Unlike b_Click, this chain also tests lbTel4 and lbTel8, which
    ''' hold most of the c positions.
    ''' </summary>
    Private Sub c_Click(sender As System.Object, e As System.EventArgs) Handles c.Click
        If lbTel3.Text = "115" Then
            lbTel3.Text = "116"
            tb1.Text = "belac"
            tbx.Visible = True
        ElseIf lbTel4.Text = "15" Then
            lbTel4.Text = "16"
            tb1.Text = "versc"
            tbx.Visible = True
        ElseIf lbTel4.Text = "35" Then
            lbTel4.Text = "36"
            tb2.Text = "versc"
            tbx.Visible = True
        ElseIf lbTel4.Text = "76" Then
            lbTel4.Text = "77"
            tb4.Text = "waarsc"
            tbx.Visible = True
        ElseIf lbTel4.Text = "116" Then
            lbTel4.Text = "117"
            tb1.Text = "aandac"
            tbx.Visible = True
        ElseIf lbTel4.Text = "135" Then
            lbTel4.Text = "136"
            tb2.Text = "inlic"
            tbx.Visible = True
        ElseIf lbTel4.Text = "154" Then
            lbTel4.Text = "155"
            tb3.Text = "vrac"
            tbx.Visible = True
        ElseIf lbTel4.Text = "162" Then
            lbTel4.Text = "163"
            tb3.Text = "vrachtwagenc"
            tbx.Visible = True
        ElseIf lbTel5.Text = "34" Then
            lbTel5.Text = "35"
            tb2.Text = "onsc"
            tbx.Visible = True
        ElseIf lbTel5.Text = "192" Then
            lbTel5.Text = "193"
            tb5.Text = "ac"
            tbx.Visible = True
        ElseIf lbTel6.Text = "34" Then
            lbTel6.Text = "35"
            tb2.Text = "vluc"
            tbx.Visible = True
        ElseIf lbTel6.Text = "57" Then
            lbTel6.Text = "58"
            tb3.Text = "voorzic"
            tbx.Visible = True
        ElseIf lbTel7.Text = "115" Then
            lbTel7.Text = "116"
            tb1.Text = "belac"
            tbx.Visible = True
        ElseIf lbTel8.Text = "15" Then
            lbTel8.Text = "16"
            tb1.Text = "versc"
            tbx.Visible = True
        ElseIf lbTel8.Text = "35" Then
            lbTel8.Text = "36"
            tb2.Text = "versc"
            tbx.Visible = True
        ElseIf lbTel8.Text = "76" Then
            lbTel8.Text = "77"
            tb4.Text = "waarsc"
            tbx.Visible = True
        ElseIf lbTel8.Text = "116" Then
            lbTel8.Text = "117"
            tb1.Text = "aandac"
            tbx.Visible = True
        ElseIf lbTel8.Text = "135" Then
            lbTel8.Text = "136"
            tb2.Text = "inlic"
            tbx.Visible = True
        ElseIf lbTel8.Text = "154" Then
            lbTel8.Text = "155"
            tb3.Text = "vrac"
            tbx.Visible = True
        ElseIf lbTel8.Text = "162" Then
            lbTel8.Text = "163"
            tb3.Text = "vrachtwagenc"
            tbx.Visible = True
        ElseIf lbTel9.Text = "34" Then
            lbTel9.Text = "35"
            tb2.Text = "onsc"
            tbx.Visible = True
        ElseIf lbTel9.Text = "192" Then
            lbTel9.Text = "193"
            tb5.Text = "ac"
            tbx.Visible = True
        ElseIf lbTel10.Text = "34" Then
            lbTel10.Text = "35"
            tb2.Text = "vluc"
            tbx.Visible = True
        ElseIf lbTel10.Text = "57" Then
            lbTel10.Text = "58"
            tb3.Text = "voorzic"
            tbx.Visible = True
        Else
            fout1b.Visible = True
            foutx.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Besides one-step advances, some d branches complete a word. These jump the counter by more
    ''' than one and show goed1a or goed2a with goedx instead of tbx.
    ''' </summary>
    Private Sub d_Click(sender As System.Object, e As System.EventArgs) Handles d.Click
        If lbTel3.Text = "93" Then
            lbTel3.Text = "94"
            tb5.Text = "ond"
            tbx.Visible = True
        ElseIf lbTel3.Text = "136" Then
            lbTel3.Text = "137"
            tb2.Text = "onvold"
            tbx.Visible = True
        ElseIf lbTel3.Text = "140" Then
            lbTel3.Text = "141"
            tb2.Text = "onvoldoend"
            tbx.Visible = True
        ElseIf lbTel3.Text = "176" Then
            lbTel3.Text = "177"
            tb4.Text = "behand"
            tbx.Visible = True
        ElseIf lbTel3.Text = "203" Then
            lbTel3.Text = "204"
            tb5.Text = "vermenigvuld"
        ElseIf lbTel4.Text = "22" Then
            lbTel4.Text = "23"
            tb1.Text = "verschillend"
            tbx.Visible = True
        ElseIf lbTel4.Text = "59" Then
            lbTel4.Text = "60"
            tb3.Text = "vervelend"
            tbx.Visible = True
        ElseIf lbTel4.Text = "114" Then
            lbTel4.Text = "115"
            tb1.Text = "aand"
            tbx.Visible = True
        ElseIf lbTel4.Text = "174" Then
            lbTel4.Text = "175"
            tb4.Text = "aard"
            tbx.Visible = True
        ElseIf lbTel5.Text = "19" Then
            lbTel5.Text = "20"
            tb1.Text = "geneesmid"
            tbx.Visible = True
        ElseIf lbTel5.Text = "20" Then
            lbTel5.Text = "21"
            tb1.Text = "geneesmidd"
            tbx.Visible = True
        ElseIf lbTel5.Text = "37" Then
            lbTel5.Text = "38"
            tb2.Text = "onschad"
            tbx.Visible = True
        ElseIf lbTel5.Text = "63" Then
            lbTel5.Text = "64"
            tb3.Text = "bliksemafleid"
            tbx.Visible = True
        ElseIf lbTel6.Text = "81" Then
            lbTel6.Text = "82"
            tb4.Text = "plattegrond"
            tbx.Visible = True
        ElseIf lbTel6.Text = "96" Then
            lbTel6.Text = "97"
            tb5.Text = "zaterd"
            tbx.Visible = True
        ElseIf lbTel6.Text = "103" Then
            lbTel6.Text = "111"
            tb5.Text = "zaterdagavond"
            goed1a.Visible = True
            goedx.Visible = True
            ' Tweede lettergreep is correct - Waardering op 1 ster laten zien
        ElseIf lbTel6.Text = "114" Then
            lbTel6.Text = "115"
            tb1.Text = "zond"
            tbx.Visible = True
        ElseIf lbTel6.Text = "121" Then
            lbTel6.Text = "122"
            tb1.Text = "zondagnamid"
            tbx.Visible = True
        ElseIf lbTel6.Text = "122" Then
            lbTel6.Text = "123"
            tb1.Text = "zondagnamidd"
            tbx.Visible = True
        ElseIf lbTel6.Text = "183" Then
            lbTel6.Text = "191"
            tb4.Text = "langzamerhand"
            goed1a.Visible = True
            goedx.Visible = True
            ' Tweede lettergreep is correct - Waardering op 1 ster laten zien
        ElseIf lbTel6.Text = "193" Then
            lbTel6.Text = "194"
            tb5.Text = "med"
            tbx.Visible = True
        ElseIf lbTel6.Text = "195" Then
            lbTel6.Text = "196"
            tb5.Text = "meded"
            tbx.Visible = True
        ElseIf lbTel6.Text = "207" Then
            lbTel6.Text = "200"
            tb5.Text = "mededelingenbord"
            goed2a.Visible = True
            goedx.Visible = True
            ' Volledig woord is correct - Waardering op 2 sterren laten zien
        ElseIf lbTel7.Text = "93" Then
            lbTel7.Text = "94"
            tb5.Text = "ond"
            tbx.Visible = True
        ElseIf lbTel7.Text = "136" Then
            lbTel7.Text = "137"
            tb2.Text = "onvold"
            tbx.Visible = True
        ElseIf lbTel7.Text = "140" Then
            lbTel7.Text = "141"
            tb2.Text = "onvoldoend"
            tbx.Visible = True
        ElseIf lbTel7.Text = "176" Then
            lbTel7.Text = "177"
            tb4.Text = "behand"
            tbx.Visible = True
        ElseIf lbTel7.Text = "203" Then
            lbTel7.Text = "204"
            tb5.Text = "vermenigvuld"
        ElseIf lbTel8.Text = "22" Then
            lbTel8.Text = "23"
            tb1.Text = "verschillend"
            tbx.Visible = True
        ElseIf lbTel8.Text = "59" Then
            lbTel8.Text = "60"
            tb3.Text = "vervelend"
            tbx.Visible = True
        ElseIf lbTel8.Text = "114" Then
            lbTel8.Text = "115"
            tb1.Text = "aand"
            tbx.Visible = True
        ElseIf lbTel8.Text = "174" Then
            lbTel8.Text = "175"
            tb4.Text = "aard"
            tbx.Visible = True
        ElseIf lbTel9.Text = "19" Then
            lbTel9.Text = "20"
            tb1.Text = "geneesmid"
            tbx.Visible = True
        ElseIf lbTel9.Text = "20" Then
            lbTel9.Text = "21"
            tb1.Text = "geneesmidd"
            tbx.Visible = True
        ElseIf lbTel9.Text = "37" Then
            lbTel9.Text = "38"
            tb2.Text = "onschad"
            tbx.Visible = True
        ElseIf lbTel9.Text = "63" Then
            lbTel9.Text = "64"
            tb3.Text = "bliksemafleid"
            tbx.Visible = True
        ElseIf lbTel10.Text = "81" Then
            lbTel10.Text = "82"
            tb4.Text = "plattegrond"
            tbx.Visible = True
        ElseIf lbTel10.Text = "96" Then
            lbTel10.Text = "97"
            tb5.Text = "zaterd"
            tbx.Visible = True
        ElseIf lbTel10.Text = "103" Then
            lbTel10.Text = "111"
            tb5.Text = "zaterdagavond"
            goed1a.Visible = True
            goedx.Visible = True
            ' Tweede lettergreep is correct - Waardering op 1 ster laten zien
        ElseIf lbTel10.Text = "114" Then
            lbTel10.Text = "115"
            tb1.Text = "zond"
            tbx.Visible = True
        ElseIf lbTel10.Text = "121" Then
            lbTel10.Text = "122"
            tb1.Text = "zondagnamid"
            tbx.Visible = True
        ElseIf lbTel10.Text = "122" Then
            lbTel10.Text = "123"
            tb1.Text = "zondagnamidd"
            tbx.Visible = True
        ElseIf lbTel10.Text = "183" Then
            lbTel10.Text = "191"
            tb4.Text = "langzamerhand"
            goed1a.Visible = True
            goedx.Visible = True
            ' Tweede lettergreep is correct - Waardering op 1 ster laten zien
        ElseIf lbTel10.Text = "193" Then
            lbTel10.Text = "194"
            tb5.Text = "med"
            tbx.Visible = True
        ElseIf lbTel10.Text = "195" Then
            lbTel10.Text = "196"
            tb5.Text = "meded"
            tbx.Visible = True
        ElseIf lbTel10.Text = "207" Then
            lbTel10.Text = "200"
            tb5.Text = "mededelingenbord"
            goed2a.Visible = True
            goedx.Visible = True
            ' Volledig woord is correct - Waardering op 2 sterren laten zien
        Else
            fout1b.Visible = True
            foutx.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' The f chain tests only lbTel3, lbTel4, lbTel5 and their twins lbTel7, lbTel8 and lbTel9.
    ''' lbTel6 and lbTel10 are never tested here, so an f press cannot advance them.
    ''' </summary>
    Private Sub f_Click(sender As System.Object, e As System.EventArgs) Handles f.Click
        If lbTel3.Text = "15" Then
            lbTel3.Text = "16"
            tb1.Text = "telef"
            tbx.Visible = True
        ElseIf lbTel4.Text = "166" Then
            lbTel4.Text = "167"
            tb3.Text = "vrachtwagenchauf"
            tbx.Visible = True
        ElseIf lbTel4.Text = "167" Then
            lbTel4.Text = "168"
            tb3.Text = "vrachtwagenchauff"
            tbx.Visible = True
        ElseIf lbTel5.Text = "59" Then
            lbTel5.Text = "60"
            tb3.Text = "bliksemaf"
            tbx.Visible = True
        ElseIf lbTel5.Text = "145" Then
            lbTel5.Text = "151"
            tb2.Text = "gevangenisstraf"
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel7.Text = "15" Then
            lbTel7.Text = "16"
            tb1.Text = "telef"
            tbx.Visible = True
        ElseIf lbTel8.Text = "166" Then
            lbTel8.Text = "167"
            tb3.Text = "vrachtwagenchauf"
            tbx.Visible = True
        ElseIf lbTel8.Text = "167" Then
            lbTel8.Text = "168"
            tb3.Text = "vrachtwagenchauff"
            tbx.Visible = True
        ElseIf lbTel9.Text = "59" Then
            lbTel9.Text = "60"
            tb3.Text = "bliksemaf"
            tbx.Visible = True
        ElseIf lbTel9.Text = "145" Then
            lbTel9.Text = "151"
            tb2.Text = "gevangenisstraf"
            goed1a.Visible = True
            goedx.Visible = True
        Else
            fout1b.Visible = True
            foutx.Visible = True
        End If
    End Sub

End Class
