' Handles two events of the form: text changes in the woord51 box and clicks on the a button.
' Progress is kept as step numbers stored as text in the labels lbTel3 to lbTel10. Both handlers
' read these labels, and only the click handler changes them. When a click arrives while a label
' stands at one of the steps listed in the click handler, that label moves on by one step, one of
' the boxes tb1 to tb5 receives the word built so far, and tbx is shown; at any other moment the
' fout1b and foutx markers are shown instead. The text-change handler shows or hides the raad4
' hint depending on the same step labels.
Imports System.IO.StreamReader
Imports System.IO.StreamWriter
Imports System.Media
Imports System.Data.SqlClient
Imports WMPLib
Imports System.Data.SqlServerCe
Partial Public Class dictee_telefoneren
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rebuilds the visibility of the raad4 hint from the current step labels each time woord51
    ''' changes; the method only sets visibility and text and changes no step label.
    ''' </summary>
    Private Sub woord51_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles woord51.TextChanged

        ' The hint is shown as soon as any of the eight labels has left "0". Or does not
        ' short-circuit, so all eight Text values are read on every change.
        If Not (lbTel3.Text = "0") Or Not (lbTel4.Text = "0") Or Not (lbTel5.Text = "0") Or Not (lbTel6.Text = "0") Or Not (lbTel7.Text = "0") Or Not (lbTel8.Text = "0") Or Not (lbTel9.Text = "0") Or Not (lbTel10.Text = "0") Then
            raad4.Visible = True
            ' The message is built from the current tbNaam text at the moment of the change, so a
            ' later name edit shows only after woord51 changes again.
            raad4.Text = tbNaam.Text + ", schrijf nu in elk vak een lettergreep van het woord."
        End If
        ' These checks run after the show check and so override it: when lbTel5 reads "6", the
        ' first test is true because "6" is not "0", and this test is also true, so the last
        ' assignment leaves the hint hidden.
        If lbTel3.Text = "6" Or lbTel4.Text = "6" Or lbTel5.Text = "6" Or lbTel6.Text = "6" Or lbTel7.Text = "6" Or lbTel8.Text = "6" Or lbTel9.Text = "6" Or lbTel10.Text = "6" Then
            raad4.Visible = False
        End If
        ' "11+" is compared as exact text, not as a number, so a label reading "11" or "12" does
        ' not hide the hint through this check.
        If lbTel3.Text = "11+" Or lbTel4.Text = "11+" Or lbTel5.Text = "11+" Or lbTel6.Text = "11+" Or lbTel7.Text = "11+" Or lbTel8.Text = "11+" Or lbTel9.Text = "11+" Or lbTel10.Text = "11+" Then
            raad4.Visible = False
        End If
    End Sub


    ''' <summary>
    ''' Walks one ElseIf chain over the labels in the fixed order lbTel3, lbTel4 and on to lbTel10,
    ''' and acts only on the first label whose text equals a listed step, so at most one label
    ''' advances per click. Steps are compared and written as strings, each new value being the old
    ''' one plus one, typed out literally.
    ''' </summary>
    Private Sub a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles a.Click

        If lbTel3.Text = "34" Then
            lbTel3.Text = "35"
            ' The box receives the whole partial word up to and including this a, replacing its
            ' previous content rather than appending to it. For example, step "34" leaves tb2
            ' reading "gema" and lbTel3 at "35", so a repeated click no longer matches this
            ' branch.
            tb2.Text = "gema"
            tbx.Visible = True
        ElseIf lbTel3.Text = "114" Then
            lbTel3.Text = "115"
            tb1.Text = "bela"
            tbx.Visible = True
        ElseIf lbTel3.Text = "154" Then
            lbTel3.Text = "155"
            tb3.Text = "bela"
            tbx.Visible = True
        ElseIf lbTel3.Text = "174" Then
            lbTel3.Text = "175"
            tb4.Text = "beha"
            tbx.Visible = True
        ElseIf lbTel4.Text = "72" Then
            lbTel4.Text = "73"
            tb4.Text = "wa"
            tbx.Visible = True
        ElseIf lbTel4.Text = "73" Then
            lbTel4.Text = "74"
            tb4.Text = "waa"
            tbx.Visible = True
        ElseIf lbTel4.Text = "91" Then
            lbTel4.Text = "92"
            tb5.Text = "a"
            tbx.Visible = True
        ElseIf lbTel4.Text = "92" Then
            lbTel4.Text = "93"
            tb5.Text = "aa"
            tbx.Visible = True
        ElseIf lbTel4.Text = "111" Then
            lbTel4.Text = "112"
            tb1.Text = "a"
            tbx.Visible = True
        ElseIf lbTel4.Text = "112" Then
            lbTel4.Text = "113"
            tb1.Text = "aa"
            tbx.Visible = True
        ElseIf lbTel4.Text = "115" Then
            lbTel4.Text = "116"
            tb1.Text = "aanda"
            tbx.Visible = True
        ElseIf lbTel4.Text = "153" Then
            lbTel4.Text = "154"
            tb3.Text = "vra"
            tbx.Visible = True
        ElseIf lbTel4.Text = "158" Then
            lbTel4.Text = "159"
            tb3.Text = "vrachtwa"
            tbx.Visible = True
        ElseIf lbTel4.Text = "164" Then
            lbTel4.Text = "165"
            tb3.Text = "vrachtwagencha"
            tbx.Visible = True
        ElseIf lbTel4.Text = "171" Then
            lbTel4.Text = "172"
            tb4.Text = "a"
            tbx.Visible = True
        ElseIf lbTel4.Text = "172" Then
            lbTel4.Text = "173"
            tb4.Text = "aa"
            tbx.Visible = True
        ElseIf lbTel4.Text = "175" Then
            lbTel4.Text = "176"
            tb4.Text = "aarda"
            tbx.Visible = True
        ElseIf lbTel4.Text = "198" Then
            lbTel4.Text = "199"
            tb5.Text = "politiea"
            tbx.Visible = True
        ElseIf lbTel5.Text = "36" Then
            lbTel5.Text = "37"
            tb2.Text = "onscha"
            tbx.Visible = True
        ElseIf lbTel5.Text = "58" Then
            lbTel5.Text = "59"
            tb3.Text = "bliksema"
            tbx.Visible = True
        ElseIf lbTel5.Text = "74" Then
            lbTel5.Text = "75"
            tb4.Text = "bela"
            tbx.Visible = True
        ElseIf lbTel5.Text = "94" Then
            lbTel5.Text = "95"
            tb5.Text = "bema"
            tbx.Visible = True
        ElseIf lbTel5.Text = "134" Then
            lbTel5.Text = "135"
            tb2.Text = "geva"
            tbx.Visible = True
        ElseIf lbTel5.Text = "144" Then
            lbTel5.Text = "145"
            tb2.Text = "gevangenisstra"
            tbx.Visible = True
        ElseIf lbTel5.Text = "155" Then
            lbTel5.Text = "156"
            tb3.Text = "verza"
            tbx.Visible = True
        ElseIf lbTel5.Text = "191" Then
            lbTel5.Text = "192"
            tb5.Text = "a"
            tbx.Visible = True
        ElseIf lbTel6.Text = "73" Then
            lbTel6.Text = "74"
            tb4.Text = "pla"
            tbx.Visible = True
        ElseIf lbTel6.Text = "92" Then
            lbTel6.Text = "93"
            tb5.Text = "za"
            tbx.Visible = True
        ElseIf lbTel6.Text = "97" Then
            lbTel6.Text = "98"
            tb5.Text = "zaterda"
            tbx.Visible = True
        ElseIf lbTel6.Text = "99" Then
            lbTel6.Text = "100"
            tb5.Text = "zaterdaga"
            tbx.Visible = True
        ElseIf lbTel6.Text = "115" Then
            lbTel6.Text = "116"
            tb1.Text = "zonda"
            tbx.Visible = True
        ElseIf lbTel6.Text = "118" Then
            lbTel6.Text = "119"
            tb1.Text = "zondagna"
            tbx.Visible = True
        ElseIf lbTel6.Text = "123" Then
            lbTel6.Text = "124"
            tb1.Text = "zondagnamidda"
            tbx.Visible = True
        ElseIf lbTel6.Text = "172" Then
            lbTel6.Text = "173"
            tb4.Text = "la"
            tbx.Visible = True
        ElseIf lbTel6.Text = "176" Then
            lbTel6.Text = "177"
            tb4.Text = "langza"
            tbx.Visible = True
        ElseIf lbTel6.Text = "181" Then
            lbTel6.Text = "182"
            tb4.Text = "langzamerha"
            tbx.Visible = True
        ElseIf lbTel7.Text = "34" Then
            lbTel7.Text = "35"
            tb2.Text = "gema"
            tbx.Visible = True
        ElseIf lbTel7.Text = "114" Then
            lbTel7.Text = "115"
            tb1.Text = "bela"
            tbx.Visible = True
        ElseIf lbTel7.Text = "154" Then
            lbTel7.Text = "155"
            tb3.Text = "bela"
            tbx.Visible = True
        ElseIf lbTel7.Text = "174" Then
            lbTel7.Text = "175"
            tb4.Text = "beha"
            tbx.Visible = True
        ElseIf lbTel8.Text = "72" Then
            lbTel8.Text = "73"
            tb4.Text = "wa"
            tbx.Visible = True
        ElseIf lbTel8.Text = "73" Then
            lbTel8.Text = "74"
            tb4.Text = "waa"
            tbx.Visible = True
        ElseIf lbTel8.Text = "91" Then
            lbTel8.Text = "92"
            tb5.Text = "a"
            tbx.Visible = True
        ElseIf lbTel8.Text = "92" Then
            lbTel8.Text = "93"
            tb5.Text = "aa"
            tbx.Visible = True
        ElseIf lbTel8.Text = "111" Then
            lbTel8.Text = "112"
            tb1.Text = "a"
            tbx.Visible = True
        ElseIf lbTel8.Text = "112" Then
            lbTel8.Text = "113"
            tb1.Text = "aa"
            tbx.Visible = True
        ElseIf lbTel8.Text = "115" Then
            lbTel8.Text = "116"
            tb1.Text = "aanda"
            tbx.Visible = True
        ElseIf lbTel8.Text = "153" Then
            lbTel8.Text = "154"
            tb3.Text = "vra"
            tbx.Visible = True
        ElseIf lbTel8.Text = "158" Then
            lbTel8.Text = "159"
            tb3.Text = "vrachtwa"
            tbx.Visible = True
        ElseIf lbTel8.Text = "164" Then
            lbTel8.Text = "165"
            tb3.Text = "vrachtwagencha"
            tbx.Visible = True
        ElseIf lbTel8.Text = "171" Then
            lbTel8.Text = "172"
            tb4.Text = "a"
            tbx.Visible = True
        ElseIf lbTel8.Text = "172" Then
            lbTel8.Text = "173"
            tb4.Text = "aa"
            tbx.Visible = True
        ElseIf lbTel8.Text = "175" Then
            lbTel8.Text = "176"
            tb4.Text = "aarda"
            tbx.Visible = True
        ElseIf lbTel8.Text = "198" Then
            lbTel8.Text = "199"
            tb5.Text = "politiea"
            tbx.Visible = True
        ElseIf lbTel9.Text = "36" Then
            lbTel9.Text = "37"
            tb2.Text = "onscha"
            tbx.Visible = True
        ElseIf lbTel9.Text = "58" Then
            lbTel9.Text = "59"
            tb3.Text = "bliksema"
            tbx.Visible = True
        ElseIf lbTel9.Text = "74" Then
            lbTel9.Text = "75"
            tb4.Text = "bela"
            tbx.Visible = True
        ElseIf lbTel9.Text = "94" Then
            lbTel9.Text = "95"
            tb5.Text = "bema"
            tbx.Visible = True
        ElseIf lbTel9.Text = "134" Then
            lbTel9.Text = "135"
            tb2.Text = "geva"
            tbx.Visible = True
        ElseIf lbTel9.Text = "144" Then
            lbTel9.Text = "145"
            tb2.Text = "gevangenisstra"
            tbx.Visible = True
        ElseIf lbTel9.Text = "155" Then
            lbTel9.Text = "156"
            tb3.Text = "verza"
            tbx.Visible = True
        ElseIf lbTel9.Text = "191" Then
            lbTel9.Text = "192"
            tb5.Text = "a"
            tbx.Visible = True
        ElseIf lbTel10.Text = "73" Then
            lbTel10.Text = "74"
            tb4.Text = "pla"
            tbx.Visible = True
        ElseIf lbTel10.Text = "92" Then
            lbTel10.Text = "93"
            tb5.Text = "za"
            tbx.Visible = True
        ElseIf lbTel10.Text = "97" Then
            lbTel10.Text = "98"
            tb5.Text = "zaterda"
            tbx.Visible = True
        ElseIf lbTel10.Text = "99" Then
            lbTel10.Text = "100"
            tb5.Text = "zaterdaga"
            tbx.Visible = True
        ElseIf lbTel10.Text = "115" Then
            lbTel10.Text = "116"
            tb1.Text = "zonda"
            tbx.Visible = True
        ElseIf lbTel10.Text = "118" Then
            lbTel10.Text = "119"
            tb1.Text = "zondagna"
            tbx.Visible = True
        ElseIf lbTel10.Text = "123" Then
            lbTel10.Text = "124"
            tb1.Text = "zondagnamidda"
            tbx.Visible = True
        ElseIf lbTel10.Text = "172" Then
            lbTel10.Text = "173"
            tb4.Text = "la"
            tbx.Visible = True
        ElseIf lbTel10.Text = "176" Then
            lbTel10.Text = "177"
            tb4.Text = "langza"
            tbx.Visible = True
        ElseIf lbTel10.Text = "181" Then
            lbTel10.Text = "182"
            tb4.Text = "langzamerha"
            tbx.Visible = True
        Else
            fout1b.Visible = True
            foutx.Visible = True
        End If

    End Sub


End Class
