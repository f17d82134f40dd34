' Checks the digits typed into the factor boxes fac3, fac4 and fac5 against step counters kept as
' text in the labels lbTel3 and lbTel6. Each TextChanged call looks for the branch whose counter
' value and expected digit fit the box. A fit advances that counter by one, colours the box
' LemonChiffon and shows the goed markers. A non-empty mismatch colours the box LightSkyBlue,
' clears it and shows fout1 and foutx. Because a counter moves on as soon as a digit is accepted,
' each box reacts only at the counter values it lists, and a run passes from box to box as the
' counter rises. fac4 also copies each digit it accepts into the label fac6.
Partial Public Class maaltafels_1_2_9
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Label that only receives text: fac4_TextChanged_1 writes each digit it accepts into it, and
    ''' none of these handlers reads it.
    ''' </summary>
    Friend WithEvents fac6 As System.Windows.Forms.Label
    ''' <summary>
    ''' lbTel3 and lbTel6 hold the step counter as text and are compared as exact strings. Each
    ''' value is checked by only one box, and each right digit moves it up by one. For example, at
    ''' 51 fac3 expects 3, at 52 fac4 expects 4, and at 53 fac5 expects 2, ending at 54.
    ''' </summary>
    Friend WithEvents lbTel6 As System.Windows.Forms.Label
    ''' <summary>
    ''' The lbTel3 steps tested here follow a pattern by last digit. In the 51 to 81 range, a value
    ''' ending in 1 belongs to fac3, one ending in 2 to fac4 and one ending in 3 to fac5. fac5 alone
    ''' also handles 1, 11, 21, 31 and 41.
    ''' </summary>
    Friend WithEvents lbTel3 As System.Windows.Forms.Label

    ''' <summary>
    ''' Clearing a wrong entry here raises TextChanged again with an empty box. The Not ... = ""
    ''' tests make that second call do nothing, so a wrong digit is reported only once.
    ''' </summary>
    Private Sub fac3_TextChanged_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles fac3.TextChanged
        ' lbTel3 is tested before lbTel6. If both labels hold a value this box knows, only the
        ' lbTel3 step is checked.
        If lbTel3.Text = "51" And fac3.Text = "3" Then
            ' The counter advances at once. Later edits to this box no longer match this step, so
            ' they are neither checked nor cleared.
            lbTel3.Text = "52"
            fac3.BackColor = Color.LemonChiffon
            ' fac3 and fac5 show goed1a on a right digit, while fac4 shows goed2a.
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "51" And Not fac3.Text = "3" And Not fac3.Text = "" Then
            ' The colour is set before the text is cleared. The box stays LightSkyBlue after the
            ' nested call returns, until a right digit turns it LemonChiffon.
            fac3.BackColor = Color.LightSkyBlue
            ' Clearing the text raises TextChanged again before the next line runs, so the error
            ' markers are set only after that nested call has returned.
            fac3.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "61" And fac3.Text = "3" Then
            lbTel3.Text = "62"
            fac3.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "61" And Not fac3.Text = "3" And Not fac3.Text = "" Then
            fac3.BackColor = Color.LightSkyBlue
            fac3.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "71" And fac3.Text = "3" Then
            lbTel3.Text = "72"
            fac3.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "71" And Not fac3.Text = "3" And Not fac3.Text = "" Then
            fac3.BackColor = Color.LightSkyBlue
            fac3.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "81" And fac3.Text = "3" Then
            lbTel3.Text = "82"
            fac3.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "81" And Not fac3.Text = "3" And Not fac3.Text = "" Then
            fac3.BackColor = Color.LightSkyBlue
            fac3.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel6.Text = "41" And fac3.Text = "9" Then
            lbTel6.Text = "42"
            fac3.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "41" And Not fac3.Text = "9" And Not fac3.Text = "" Then
            fac3.BackColor = Color.LightSkyBlue
            fac3.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel6.Text = "51" And fac3.Text = "9" Then
            lbTel6.Text = "52"
            fac3.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "51" And Not fac3.Text = "9" And Not fac3.Text = "" Then
            fac3.BackColor = Color.LightSkyBlue
            fac3.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel6.Text = "61" And fac3.Text = "9" Then
            lbTel6.Text = "62"
            fac3.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "61" And Not fac3.Text = "9" And Not fac3.Text = "" Then
            fac3.BackColor = Color.LightSkyBlue
            fac3.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' A right digit here is also copied into the label fac6, and goed2a is shown instead of
    ''' goed1a.
    ''' </summary>
    Private Sub fac4_TextChanged_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles fac4.TextChanged
        ' At 52 the digit 4 moves the counter to 53, the step that fac5 checks with 2.
        If lbTel3.Text = "52" And fac4.Text = "4" Then
            lbTel3.Text = "53"
            fac4.BackColor = Color.LemonChiffon
            ' fac6 receives the same literal as the expected digit, so it always matches what was
            ' accepted.
            fac6.Text = "4"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "52" And Not fac4.Text = "4" And Not fac4.Text = "" Then
            fac4.BackColor = Color.LightSkyBlue
            fac4.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "62" And fac4.Text = "7" Then
            lbTel3.Text = "63"
            fac4.BackColor = Color.LemonChiffon
            fac6.Text = "7"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "62" And Not fac4.Text = "7" And Not fac4.Text = "" Then
            fac4.BackColor = Color.LightSkyBlue
            fac4.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "72" And fac4.Text = "5" Then
            lbTel3.Text = "73"
            fac4.BackColor = Color.LemonChiffon
            fac6.Text = "5"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "72" And Not fac4.Text = "5" And Not fac4.Text = "" Then
            fac4.BackColor = Color.LightSkyBlue
            fac4.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "82" And fac4.Text = "8" Then
            lbTel3.Text = "83"
            fac4.BackColor = Color.LemonChiffon
            fac6.Text = "8"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "82" And Not fac4.Text = "8" And Not fac4.Text = "" Then
            fac4.BackColor = Color.LightSkyBlue
            fac4.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel6.Text = "42" And fac4.Text = "8" Then
            lbTel6.Text = "43"
            fac4.BackColor = Color.LemonChiffon
            fac6.Text = "8"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "42" And Not fac4.Text = "8" And Not fac4.Text = "" Then
            fac4.BackColor = Color.LightSkyBlue
            fac4.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel6.Text = "52" And fac4.Text = "3" Then
            lbTel6.Text = "53"
            fac4.BackColor = Color.LemonChiffon
            fac6.Text = "3"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "52" And Not fac4.Text = "3" And Not fac4.Text = "" Then
            fac4.BackColor = Color.LightSkyBlue
            fac4.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel6.Text = "62" And fac4.Text = "7" Then
            lbTel6.Text = "63"
            fac4.BackColor = Color.LemonChiffon
            fac6.Text = "7"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "62" And Not fac4.Text = "7" And Not fac4.Text = "" Then
            fac4.BackColor = Color.LightSkyBlue
            fac4.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Checks fac5 against both counters. Unlike fac3 and fac4, it has lbTel3 steps that begin
    ''' directly in this box and lbTel6 steps whose answer is the two-character text 10 rather than
    ''' a single digit.
    ''' </summary>
    Private Sub fac5_TextChanged_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles fac5.TextChanged
        ' At lbTel3 values 1, 11, 21, 31 and 41 the step starts at fac5, so those runs never pass
        ' through fac3 or fac4.
        If lbTel3.Text = "1" And fac5.Text = "2" Then
            ' The values this step leaves, 2, 12, 22, 32 and 42, are tested by no lbTel3 branch in
            ' the three handlers, so after it only the lbTel6 branches can still react to these
            ' boxes.
            lbTel3.Text = "2"
            fac5.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "1" And Not fac5.Text = "2" And Not fac5.Text = "" Then
            fac5.BackColor = Color.LightSkyBlue
            fac5.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "11" And fac5.Text = "2" Then
            lbTel3.Text = "12"
            fac5.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "11" And Not fac5.Text = "2" And Not fac5.Text = "" Then
            fac5.BackColor = Color.LightSkyBlue
            fac5.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "21" And fac5.Text = "2" Then
            lbTel3.Text = "22"
            fac5.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "21" And Not fac5.Text = "2" And Not fac5.Text = "" Then
            fac5.BackColor = Color.LightSkyBlue
            fac5.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "31" And fac5.Text = "2" Then
            lbTel3.Text = "32"
            fac5.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "31" And Not fac5.Text = "2" And Not fac5.Text = "" Then
            fac5.BackColor = Color.LightSkyBlue
            fac5.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "41" And fac5.Text = "2" Then
            lbTel3.Text = "42"
            fac5.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "41" And Not fac5.Text = "2" And Not fac5.Text = "" Then
            fac5.BackColor = Color.LightSkyBlue
            fac5.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "53" And fac5.Text = "2" Then
            lbTel3.Text = "54"
            fac5.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "53" And Not fac5.Text = "2" And Not fac5.Text = "" Then
            fac5.BackColor = Color.LightSkyBlue
            fac5.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "63" And fac5.Text = "2" Then
            lbTel3.Text = "64"
            fac5.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "63" And Not fac5.Text = "2" And Not fac5.Text = "" Then
            fac5.BackColor = Color.LightSkyBlue
            fac5.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "73" And fac5.Text = "2" Then
            lbTel3.Text = "74"
            fac5.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "73" And Not fac5.Text = "2" And Not fac5.Text = "" Then
            fac5.BackColor = Color.LightSkyBlue
            fac5.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel3.Text = "83" And fac5.Text = "2" Then
            lbTel3.Text = "84"
            fac5.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "83" And Not fac5.Text = "2" And Not fac5.Text = "" Then
            fac5.BackColor = Color.LightSkyBlue
            fac5.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel6.Text = "1" And fac5.Text = "10" Then
            lbTel6.Text = "2"
            fac5.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "1" And Not fac5.Text = "1" And Not fac5.Text = "0" And Not fac5.Text = "" Then
            fac5.BackColor = Color.LightSkyBlue
            fac5.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel6.Text = "11" And fac5.Text = "10" Then
            lbTel6.Text = "12"
            fac5.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "11" And Not fac5.Text = "1" And Not fac5.Text = "0" And Not fac5.Text = "" Then
            fac5.BackColor = Color.LightSkyBlue
            fac5.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel6.Text = "21" And fac5.Text = "10" Then
            lbTel6.Text = "22"
            fac5.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "21" And Not fac5.Text = "1" And Not fac5.Text = "0" And Not fac5.Text = "" Then
            fac5.BackColor = Color.LightSkyBlue
            fac5.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel6.Text = "31" And fac5.Text = "10" Then
            lbTel6.Text = "32"
            fac5.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "31" And Not fac5.Text = "1" And Not fac5.Text = "0" And Not fac5.Text = "" Then
            fac5.BackColor = Color.LightSkyBlue
            fac5.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel6.Text = "43" And fac5.Text = "10" Then
            lbTel6.Text = "44"
            fac5.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "43" And Not fac5.Text = "1" And Not fac5.Text = "0" And Not fac5.Text = "" Then
            fac5.BackColor = Color.LightSkyBlue
            fac5.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel6.Text = "53" And fac5.Text = "10" Then
            lbTel6.Text = "54"
            fac5.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "53" And Not fac5.Text = "1" And Not fac5.Text = "0" And Not fac5.Text = "" Then
            fac5.BackColor = Color.LightSkyBlue
            fac5.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf lbTel6.Text = "63" And fac5.Text = "10" Then
            lbTel6.Text = "64"
            fac5.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf lbTel6.Text = "63" And Not fac5.Text = "1" And Not fac5.Text = "0" And Not fac5.Text = "" Then
            fac5.BackColor = Color.LightSkyBlue
            fac5.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

End Class
