' Checks digits typed into the fac3 and fac4 boxes against expected answers chosen by the step
' value held in the lbTel3, lbTel4 and lbTel5 labels, which act as the shared state of a small
' step machine. A step value ending in 1 waits for fac3. A correct entry advances it to the value
' ending in 2, which is the only kind of state fac4 responds to, and a correct fac4 entry then
' advances it to the value ending in 3. So fac3 must be answered before fac4 for each step.
' Correct answers turn the box LemonChiffon and show goed pictures, while wrong ones turn it
' LightSkyBlue, clear it and show fout pictures.
Option Explicit On
Imports System.IO 'om te kunnen gebruik maken van directory
Imports System.Data.SqlServerCe 'de SQL server moet toegevoegd worden via verwijzingen!
Imports WMPLib

Partial Public Class maaltafels_7_8
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The label text holds the step value as a string such as "41", "42" or "43". The handlers
    ''' compare and overwrite it as text, so any value they do not list matches no branch and the
    ''' boxes do nothing.
    ''' </summary>
    Friend WithEvents lbTel5 As System.Windows.Forms.Label
    Friend WithEvents lbTel4 As System.Windows.Forms.Label
    Friend WithEvents lbTel3 As System.Windows.Forms.Label
    ''' <summary>
    ''' Shown after a correct fac3 entry, and goed2a is its counterpart for fac4. Neither handler
    ''' here hides them again.
    ''' </summary>
    Friend WithEvents goed1a As System.Windows.Forms.PictureBox
    Friend WithEvents goed2a As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Receives a copy of the accepted fac4 digit, set only in the same statement that advances a
    ''' counter from a value ending in 2 to one ending in 3.
    ''' </summary>
    Friend WithEvents fac6 As System.Windows.Forms.Label

    ''' <summary>
    ''' Branches are tested in the order lbTel3, lbTel4, lbTel5. If two counters sit at a matching
    ''' step at once, lbTel3 is served and the others are not checked.
    ''' </summary>
    Private Sub fac3_TextChanged_1(sender As System.Object, e As System.EventArgs) Handles fac3.TextChanged
        ' For example, with lbTel3 at "41" and the user typing 3, the counter becomes "42".
        ' Further edits to fac3 then match none of its branches and are ignored here.
        If lbTel3.Text = "41" And fac3.Text = "3" Then
            lbTel3.Text = "42" : fac3.BackColor = Color.LemonChiffon
            goed1a.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "41" And (Not fac3.Text = "3") And (Not fac3.Text = "") Then
            ' Clearing the text raises TextChanged again with an empty string. The Not "" guard on
            ' every wrong-answer branch makes that second call fall through without marking the
            ' answer wrong again.
            fac3.BackColor = Color.LightSkyBlue : fac3.Text = ""
            fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel3.Text = "51" And fac3.Text = "6" Then
            lbTel3.Text = "52" : fac3.BackColor = Color.LemonChiffon
            goed1a.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "51" And (Not fac3.Text = "6") And (Not fac3.Text = "") Then
            fac3.BackColor = Color.LightSkyBlue : fac3.Text = ""
            fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel3.Text = "61" And fac3.Text = "3" Then
            lbTel3.Text = "62" : fac3.BackColor = Color.LemonChiffon
            goed1a.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "61" And (Not fac3.Text = "3") And (Not fac3.Text = "") Then
            fac3.BackColor = Color.LightSkyBlue : fac3.Text = ""
            fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel3.Text = "71" And fac3.Text = "6" Then
            lbTel3.Text = "72" : fac3.BackColor = Color.LemonChiffon
            goed1a.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "71" And (Not fac3.Text = "6") And (Not fac3.Text = "") Then
            fac3.BackColor = Color.LightSkyBlue : fac3.Text = ""
            fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel4.Text = "41" And fac3.Text = "4" Then
            lbTel4.Text = "42" : fac3.BackColor = Color.LemonChiffon
            goed1a.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "41" And (Not fac3.Text = "4") And (Not fac3.Text = "") Then
            fac3.BackColor = Color.LightSkyBlue : fac3.Text = ""
            fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel4.Text = "51" And fac3.Text = "9" Then
            lbTel4.Text = "52" : fac3.BackColor = Color.LemonChiffon
            goed1a.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "51" And (Not fac3.Text = "9") And (Not fac3.Text = "") Then
            fac3.BackColor = Color.LightSkyBlue : fac3.Text = ""
            fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel4.Text = "61" And fac3.Text = "4" Then
            lbTel4.Text = "62" : fac3.BackColor = Color.LemonChiffon
            goed1a.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "61" And (Not fac3.Text = "4") And (Not fac3.Text = "") Then
            fac3.BackColor = Color.LightSkyBlue : fac3.Text = ""
            fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel4.Text = "71" And fac3.Text = "9" Then
            lbTel4.Text = "72" : fac3.BackColor = Color.LemonChiffon
            goed1a.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "71" And (Not fac3.Text = "9") And (Not fac3.Text = "") Then
            fac3.BackColor = Color.LightSkyBlue : fac3.Text = ""
            fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel5.Text = "41" And fac3.Text = "8" Then
            lbTel5.Text = "42" : fac3.BackColor = Color.LemonChiffon
            goed1a.Visible = True : goedx.Visible = True
        ElseIf lbTel5.Text = "41" And (Not fac3.Text = "8") And (Not fac3.Text = "") Then
            fac3.BackColor = Color.LightSkyBlue : fac3.Text = ""
            fout1.Visible = True : foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Reacts only once a counter has reached a value ending in 2, meaning fac3 was answered
    ''' correctly for that step. Before that, fac4 input matches nothing and stays as typed.
    ''' </summary>
    Private Sub fac4_TextChanged_1(sender As System.Object, e As System.EventArgs) Handles fac4.TextChanged
        ' Every lbTel3 and lbTel4 step expects 7 at tens digits 4 and 5 and 8 at tens digits 6 and
        ' 7, whatever digit fac3 took.
        If lbTel3.Text = "42" And fac4.Text = "7" Then
            ' For example, lbTel3 at "42" and fac4 "7" give lbTel3 "43" and fac6 "7". No branch in
            ' either handler matches "43", so these two boxes stop responding for that counter.
            lbTel3.Text = "43" : fac4.BackColor = Color.LemonChiffon : fac6.Text = "7"
            goed2a.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "42" And (Not fac4.Text = "7") And (Not fac4.Text = "") Then
            fac4.BackColor = Color.LightSkyBlue : fac4.Text = ""
            fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel3.Text = "52" And fac4.Text = "7" Then
            lbTel3.Text = "53" : fac4.BackColor = Color.LemonChiffon : fac6.Text = "7"
            goed2a.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "52" And (Not fac4.Text = "7") And (Not fac4.Text = "") Then
            fac4.BackColor = Color.LightSkyBlue : fac4.Text = ""
            fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel3.Text = "62" And fac4.Text = "8" Then
            lbTel3.Text = "63" : fac4.BackColor = Color.LemonChiffon : fac6.Text = "8"
            goed2a.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "62" And (Not fac4.Text = "8") And (Not fac4.Text = "") Then
            fac4.BackColor = Color.LightSkyBlue : fac4.Text = ""
            fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel3.Text = "72" And fac4.Text = "8" Then
            lbTel3.Text = "73" : fac4.BackColor = Color.LemonChiffon : fac6.Text = "8"
            goed2a.Visible = True : goedx.Visible = True
        ElseIf lbTel3.Text = "72" And (Not fac4.Text = "8") And (Not fac4.Text = "") Then
            fac4.BackColor = Color.LightSkyBlue : fac4.Text = ""
            fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel4.Text = "42" And fac4.Text = "7" Then
            lbTel4.Text = "43" : fac4.BackColor = Color.LemonChiffon : fac6.Text = "7"
            goed2a.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "42" And (Not fac4.Text = "7") And (Not fac4.Text = "") Then
            fac4.BackColor = Color.LightSkyBlue : fac4.Text = ""
            fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel4.Text = "52" And fac4.Text = "7" Then
            lbTel4.Text = "53" : fac4.BackColor = Color.LemonChiffon : fac6.Text = "7"
            goed2a.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "52" And (Not fac4.Text = "7") And (Not fac4.Text = "") Then
            fac4.BackColor = Color.LightSkyBlue : fac4.Text = ""
            fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel4.Text = "62" And fac4.Text = "8" Then
            lbTel4.Text = "63" : fac4.BackColor = Color.LemonChiffon : fac6.Text = "8"
            goed2a.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "62" And (Not fac4.Text = "8") And (Not fac4.Text = "") Then
            fac4.BackColor = Color.LightSkyBlue : fac4.Text = ""
            fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel4.Text = "72" And fac4.Text = "8" Then
            lbTel4.Text = "73" : fac4.BackColor = Color.LemonChiffon : fac6.Text = "8"
            goed2a.Visible = True : goedx.Visible = True
        ElseIf lbTel4.Text = "72" And (Not fac4.Text = "8") And (Not fac4.Text = "") Then
            fac4.BackColor = Color.LightSkyBlue : fac4.Text = ""
            fout1.Visible = True : foutx.Visible = True
        ElseIf lbTel5.Text = "42" And fac4.Text = "7" Then
            lbTel5.Text = "43" : fac4.BackColor = Color.LemonChiffon : fac6.Text = "7"
            goed2a.Visible = True : goedx.Visible = True
        ElseIf lbTel5.Text = "42" And (Not fac4.Text = "7") And (Not fac4.Text = "") Then
            ' The same clear-and-refire pattern as fac3 applies: the second event sees empty text
            ' and skips every branch.
            fac4.BackColor = Color.LightSkyBlue : fac4.Text = ""
            fout1.Visible = True : foutx.Visible = True
        End If
    End Sub

End Class
