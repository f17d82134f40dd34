' Forms the middle check of a three-box sequence on the shared counters lbTel3, lbTel4 and lbTel5.
' The T1 handler moves a counter on from values ending in 2 or 4, this handler from values ending
' in 6 or 8, and the T4 handler from values ending in 7 or 9. Every value left here, such as 7
' after 6 or 49 after 48, is one that T4 tests, and T4 expects the same text for it that was right
' here. Apart from the counter and T3's text, only T3's colour and the visibility of goed2a,
' goedx, fout1 and foutx are changed.
Imports System.Data.SqlServerCe
Partial Public Class maaltafels_7_8
    Inherits System.Windows.Forms.Form

#Region "Declaraties"
#End Region 'Declaraties

#Region "Form1"
 
#Region "Sub T3_TextChanged"
    ''' <summary>
    ''' Checks T3 against the question picked by the counters lbTel3, lbTel4 and lbTel5. A right
    ''' answer advances that counter by one and shows the right pictures. A wrong answer is cleared
    ''' and shows the wrong pictures. Because the comparisons are on strings, "021" or " 21" do not
    ''' match "21".
    ''' </summary>
    Private Sub T3_TextChanged_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles T3.TextChanged
        ' The ElseIf chain stops at the first true test. If more than one counter holds a listed
        ' value, the lbTel3 branches win over lbTel4, and lbTel4 wins over lbTel5.
        If lbTel3.Text = "6" And T3.Text = "21" Then
            ' Advancing the counter, for example from 6 to 7, means this pair of branches no
            ' longer matches. The same answer cannot score twice, and further typing in T3 falls
            ' through to the later counters.
            lbTel3.Text = "7"
            ' The colours give the feedback: LemonChiffon marks a right answer and LightSkyBlue a
            ' wrong one.
            T3.BackColor = Color.LemonChiffon
            ' This handler only ever makes the pictures visible and never hides them. After a mix
            ' of answers, the right and wrong pictures can be showing at the same time.
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "6" And Not T3.Text = "2" And Not T3.Text = "1" And Not T3.Text = "" Then
            ' Only a two-character text, or a single character that is neither character of the
            ' answer, reaches this branch. "2" and "1" alone are let through as part of "21".
            T3.BackColor = Color.LightSkyBlue
            ' Clearing T3 raises TextChanged again with an empty string. Each wrong-answer test
            ' excludes "", so that second pass is not marked wrong again.
            T3.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        '==================================================
        ElseIf lbTel3.Text = "16" And T3.Text = "42" Then
            ' 16 becomes 17, which the T4 handler then checks against the same answer "42".
            lbTel3.Text = "17"
            T3.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "16" And Not T3.Text = "4" And Not T3.Text = "2" And Not T3.Text = "" Then
            ' A wrong answer leaves the counter at 16, so the same question stays open and the
            ' next text in T3 is checked against "42" again.
            T3.BackColor = Color.LightSkyBlue
            T3.Text = ""
            fout1.Visible = True
            foutx.Visible = True
            '==================================================
        ElseIf lbTel3.Text = "26" And T3.Text = "24" Then
            ' Worked example with lbTel3 at 26: "4" alone waits, but "42" is two characters that
            ' are not "24", so it is cleared as wrong. Only "24" moves the counter to 27.
            lbTel3.Text = "27"
            T3.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "26" And Not T3.Text = "2" And Not T3.Text = "4" And Not T3.Text = "" Then
            T3.BackColor = Color.LightSkyBlue
            T3.Text = ""
            fout1.Visible = True
            foutx.Visible = True
            '==================================================
        ElseIf lbTel3.Text = "36" And T3.Text = "48" Then
            lbTel3.Text = "37"
            T3.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "36" And Not T3.Text = "4" And Not T3.Text = "8" And Not T3.Text = "" Then
            T3.BackColor = Color.LightSkyBlue
            T3.Text = ""
            fout1.Visible = True
            foutx.Visible = True
            '==================================================
        ElseIf lbTel3.Text = "48" And T3.Text = "21" Then
            ' The second half of the lbTel3 values, 48 to 78, expects the same four answers as 6
            ' to 36 in the same order. Each moves up by one to a value the T4 handler waits for:
            ' 49, 59, 69 or 79.
            lbTel3.Text = "49"
            T3.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "48" And Not T3.Text = "2" And Not T3.Text = "1" And Not T3.Text = "" Then
            T3.BackColor = Color.LightSkyBlue
            T3.Text = ""
            fout1.Visible = True
            foutx.Visible = True
            '==================================================
        ElseIf lbTel3.Text = "58" And T3.Text = "42" Then
            lbTel3.Text = "59"
            T3.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "58" And Not T3.Text = "4" And Not T3.Text = "2" And Not T3.Text = "" Then
            T3.BackColor = Color.LightSkyBlue
            T3.Text = ""
            fout1.Visible = True
            foutx.Visible = True
            '==================================================
        ElseIf lbTel3.Text = "68" And T3.Text = "24" Then
            lbTel3.Text = "69"
            T3.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "68" And Not T3.Text = "2" And Not T3.Text = "4" And Not T3.Text = "" Then
            T3.BackColor = Color.LightSkyBlue
            T3.Text = ""
            fout1.Visible = True
            foutx.Visible = True
            '==================================================
        ElseIf lbTel3.Text = "78" And T3.Text = "48" Then
            ' 78 becomes 79, the last lbTel3 value the T4 handler checks before moving it to 100.
            lbTel3.Text = "79"
            T3.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel3.Text = "78" And Not T3.Text = "4" And Not T3.Text = "8" And Not T3.Text = "" Then
            T3.BackColor = Color.LightSkyBlue
            T3.Text = ""
            fout1.Visible = True
            foutx.Visible = True
            '==================================================
        ElseIf lbTel4.Text = "6" And T3.Text = "28" Then
            ' Advancing lbTel4 here works the same way as for lbTel3 above: a counter value of 6
            ' becomes 7.
            lbTel4.Text = "7"
            T3.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "6" And Not T3.Text = "2" And Not T3.Text = "8" And Not T3.Text = "" Then
            ' Example with lbTel4 at 6: "2" or "8" alone waits, "28" is right, and "82" or "3" is
            ' cleared as wrong.
            T3.BackColor = Color.LightSkyBlue
            T3.Text = ""
            fout1.Visible = True
            foutx.Visible = True
            '==================================================
        ElseIf lbTel4.Text = "16" And T3.Text = "63" Then
            ' The lbTel4 answers follow the same cycle as lbTel3. The values 48, 58, 68 and 78
            ' repeat the answers of 6, 16, 26 and 36: "28", "63", "32" and "72".
            lbTel4.Text = "17"
            T3.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "16" And Not T3.Text = "6" And Not T3.Text = "3" And Not T3.Text = "" Then
            T3.BackColor = Color.LightSkyBlue
            T3.Text = ""
            fout1.Visible = True
            foutx.Visible = True
            '==================================================
        ElseIf lbTel4.Text = "26" And T3.Text = "32" Then
            lbTel4.Text = "27"
            T3.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "26" And Not T3.Text = "3" And Not T3.Text = "2" And Not T3.Text = "" Then
            T3.BackColor = Color.LightSkyBlue
            T3.Text = ""
            fout1.Visible = True
            foutx.Visible = True
            '==================================================
        ElseIf lbTel4.Text = "36" And T3.Text = "72" Then
            lbTel4.Text = "37"
            T3.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "36" And Not T3.Text = "7" And Not T3.Text = "2" And Not T3.Text = "" Then
            T3.BackColor = Color.LightSkyBlue
            T3.Text = ""
            fout1.Visible = True
            foutx.Visible = True
            '==================================================
        ElseIf lbTel4.Text = "48" And T3.Text = "28" Then
            ' 48 takes "28" again, as 6 does, and moves to 49, which T4 also checks against "28".
            lbTel4.Text = "49"
            T3.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "48" And Not T3.Text = "2" And Not T3.Text = "8" And Not T3.Text = "" Then
            T3.BackColor = Color.LightSkyBlue
            T3.Text = ""
            fout1.Visible = True
            foutx.Visible = True
            '==================================================
        ElseIf lbTel4.Text = "58" And T3.Text = "63" Then
            lbTel4.Text = "59"
            T3.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "58" And Not T3.Text = "6" And Not T3.Text = "3" And Not T3.Text = "" Then
            T3.BackColor = Color.LightSkyBlue
            T3.Text = ""
            fout1.Visible = True
            foutx.Visible = True
            '==================================================
        ElseIf lbTel4.Text = "68" And T3.Text = "32" Then
            lbTel4.Text = "69"
            T3.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "68" And Not T3.Text = "3" And Not T3.Text = "2" And Not T3.Text = "" Then
            T3.BackColor = Color.LightSkyBlue
            T3.Text = ""
            fout1.Visible = True
            foutx.Visible = True
            '==================================================
        ElseIf lbTel4.Text = "78" And T3.Text = "72" Then
            ' 78 becomes 79, the last lbTel4 value the T4 handler checks before moving it to 100.
            lbTel4.Text = "79"
            T3.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel4.Text = "78" And Not T3.Text = "7" And Not T3.Text = "2" And Not T3.Text = "" Then
            T3.BackColor = Color.LightSkyBlue
            T3.Text = ""
            fout1.Visible = True
            foutx.Visible = True
            '==================================================
        ElseIf lbTel5.Text = "6" And T3.Text = "49" Then
            ' lbTel5 is reached only when no lbTel3 or lbTel4 branch matched. It has five awaited
            ' values, 6, 16, 26, 36 and 48, with no branch for 58, 68 or 78.
            lbTel5.Text = "7"
            T3.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "6" And Not T3.Text = "4" And Not T3.Text = "9" And Not T3.Text = "" Then
            T3.BackColor = Color.LightSkyBlue
            T3.Text = ""
            fout1.Visible = True
            foutx.Visible = True
            '==================================================
        ElseIf lbTel5.Text = "16" And T3.Text = "56" Then
            lbTel5.Text = "17"
            T3.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "16" And Not T3.Text = "5" And Not T3.Text = "6" And Not T3.Text = "" Then
            T3.BackColor = Color.LightSkyBlue
            T3.Text = ""
            fout1.Visible = True
            foutx.Visible = True
            '==================================================
        ElseIf lbTel5.Text = "26" And T3.Text = "64" Then
            lbTel5.Text = "27"
            T3.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "26" And Not T3.Text = "6" And Not T3.Text = "4" And Not T3.Text = "" Then
            T3.BackColor = Color.LightSkyBlue
            T3.Text = ""
            fout1.Visible = True
            foutx.Visible = True
            '==================================================
        ElseIf lbTel5.Text = "36" And T3.Text = "56" Then
            ' 16, 36 and 48 all expect "56", so three of the five lbTel5 steps take the same
            ' answer.
            lbTel5.Text = "37"
            T3.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "36" And Not T3.Text = "5" And Not T3.Text = "6" And Not T3.Text = "" Then
            T3.BackColor = Color.LightSkyBlue
            T3.Text = ""
            fout1.Visible = True
            foutx.Visible = True
            '==================================================
        ElseIf lbTel5.Text = "48" And T3.Text = "56" Then
            ' 48 becomes 49, the last lbTel5 value the T4 handler checks; T4 then moves it to 100.
            lbTel5.Text = "49"
            T3.BackColor = Color.LemonChiffon
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf lbTel5.Text = "48" And Not T3.Text = "5" And Not T3.Text = "6" And Not T3.Text = "" Then
            T3.BackColor = Color.LightSkyBlue
            T3.Text = ""
            fout1.Visible = True
            ' If no branch matches, nothing is changed. This happens with partial digits, empty
            ' text, or counter values not listed here.
            foutx.Visible = True
        End If

    End Sub
#End Region 'Sub T3_TextChanged
#End Region 'Form1

#Region "Blanco Formulieren"

#End Region 'Blanco formulieren

End Class
