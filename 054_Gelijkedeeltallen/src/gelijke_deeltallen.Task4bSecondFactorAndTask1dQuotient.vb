' Checks two answer boxes on the form as the pupil types: fac4b2 against the exercise number in
' lbTel8, and quot1d against the one in lbTel9. Each TextChanged handler runs on every keystroke
' and looks up the expected string for the current exercise number. A correct answer colours the
' box LemonChiffon and shows a tick label plus the shared goedx. A wrong answer colours it
' SkyBlue, clears it and shows a cross label plus the shared foutx. Neither handler ever hides a
' label or restores a colour, so marks from earlier tries stay on screen.
Option Explicit On

Imports stdole
Imports System.Data.Common
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports System.Data.SqlServerCe
Imports System.Drawing.Printing
Imports System.Math

Partial Public Class gelijke_deeltallen
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Checks the answer in fac4b2 against the exercise number shown in lbTel8. Each number has one
    ''' fixed answer; for example, "34" expects "2" and "194" expects "4". An exercise number not
    ''' listed here gets no feedback for any input. The numbers are distinct, so at most one block
    ''' acts on a given input.
    ''' </summary>
    Private Sub fac4b2_TextChanged_1(sender As System.Object, e As System.EventArgs) Handles fac4b2.TextChanged
        ' Comparison is on exact strings, so "02" or " 2" counts as wrong. With single-digit
        ' answers the first keystroke decides: typing "7" for exercise "34" is cleared at once and
        ' the hint then shows "2".
        If lbTel8.Text = "34" And fac4b2.Text = "2" Then
            fac4b2.BackColor = Color.LemonChiffon
            goed3b.Visible = True
            ' The box stays editable after a correct answer. A further key that turns "2" into
            ' "22" falls into the wrong branch below, which clears the box and shows the cross
            ' while the tick labels stay visible.
            goedx.Visible = True
        ElseIf lbTel8.Text = "34" And fac4b2.Text <> "2" And fac4b2.Text <> "" Then
            fac4b2.BackColor = Color.SkyBlue
            ' Clearing the box raises TextChanged again from inside this handler. That nested call
            ' sees an empty box, which every branch skips, so it changes nothing and the cross and
            ' hint stay visible.
            fac4b2.Text = ""
            hulp4b.Visible = True
            ' The hint holds the expected answer, so after a wrong try the pupil sees what should
            ' have been typed.
            hulp4b.Text = "2"
            ' fout1b is this box's own cross and foutx is shared with the quot1d handler; once
            ' shown, both stay visible even after a later correct answer.
            fout1b.Visible = True
            foutx.Visible = True
        End If
        ' Blocks differ only in exercise number and answer. Adding an exercise means copying a
        ' block and changing both occurrences of the number and all three of the answer, including
        ' the hint text.
        If lbTel8.Text = "74" And fac4b2.Text = "4" Then
            fac4b2.BackColor = Color.LemonChiffon
            goed3b.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "74" And fac4b2.Text <> "4" And fac4b2.Text <> "" Then
            fac4b2.BackColor = Color.SkyBlue
            fac4b2.Text = ""
            hulp4b.Visible = True
            ' Each block writes its own answer into hulp4b, so the hint matches the exercise that
            ' was just checked.
            hulp4b.Text = "4"
            fout1b.Visible = True
            foutx.Visible = True
        End If
        If lbTel8.Text = "114" And fac4b2.Text = "6" Then
            fac4b2.BackColor = Color.LemonChiffon
            goed3b.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "114" And fac4b2.Text <> "6" And fac4b2.Text <> "" Then
            fac4b2.BackColor = Color.SkyBlue
            fac4b2.Text = ""
            hulp4b.Visible = True
            hulp4b.Text = "6"
            fout1b.Visible = True
            foutx.Visible = True
        End If
        If lbTel8.Text = "154" And fac4b2.Text = "8" Then
            fac4b2.BackColor = Color.LemonChiffon
            goed3b.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "154" And fac4b2.Text <> "8" And fac4b2.Text <> "" Then
            fac4b2.BackColor = Color.SkyBlue
            fac4b2.Text = ""
            hulp4b.Visible = True
            hulp4b.Text = "8"
            fout1b.Visible = True
            foutx.Visible = True
        End If
        If lbTel8.Text = "194" And fac4b2.Text = "4" Then
            fac4b2.BackColor = Color.LemonChiffon
            goed3b.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "194" And fac4b2.Text <> "4" And fac4b2.Text <> "" Then
            fac4b2.BackColor = Color.SkyBlue
            fac4b2.Text = ""
            hulp4b.Visible = True
            hulp4b.Text = "4"
            fout1b.Visible = True
            foutx.Visible = True
        End If
        If lbTel8.Text = "234" And fac4b2.Text = "6" Then
            fac4b2.BackColor = Color.LemonChiffon
            goed3b.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "234" And fac4b2.Text <> "6" And fac4b2.Text <> "" Then
            fac4b2.BackColor = Color.SkyBlue
            fac4b2.Text = ""
            hulp4b.Visible = True
            hulp4b.Text = "6"
            fout1b.Visible = True
            foutx.Visible = True
        End If
        If lbTel8.Text = "274" And fac4b2.Text = "8" Then
            fac4b2.BackColor = Color.LemonChiffon
            goed3b.Visible = True
            goedx.Visible = True
        ElseIf lbTel8.Text = "274" And fac4b2.Text <> "8" And fac4b2.Text <> "" Then
            fac4b2.BackColor = Color.SkyBlue
            fac4b2.Text = ""
            hulp4b.Visible = True
            hulp4b.Text = "8"
            fout1b.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Checks quot1d against the exercise number in lbTel9, in the same way as fac4b2_TextChanged_1
    ''' but with no hint label. Exercises "1", "11", "21" and "31" all expect "10".
    ''' </summary>
    Private Sub quot1d_TextChanged_1(sender As System.Object, e As System.EventArgs) Handles quot1d.TextChanged
        ' The two-digit answer "10" needs two keystrokes, so the wrong branch also lets "1" and
        ' "0" stand. Typing "1" raises TextChanged with text "1", which matches neither branch and
        ' is kept; typing "0" next gives "10", which hits the correct branch. A lone "0" is also
        ' kept, with no feedback until another key is pressed.
        If lbTel9.Text = "1" And quot1d.Text = "10" Then
            quot1d.BackColor = Color.LemonChiffon
            goed1d.Visible = True
            ' goedx is also set by the fac4b2 handler, so it shows once either box has been
            ' answered correctly and does not tell which one.
            goedx.Visible = True
        ElseIf lbTel9.Text = "1" And quot1d.Text <> "1" And quot1d.Text <> "0" And quot1d.Text <> "" Then
            quot1d.BackColor = Color.SkyBlue
            quot1d.Text = ""
            fout1d.Visible = True
            foutx.Visible = True
        End If
        If lbTel9.Text = "11" And quot1d.Text = "10" Then
            quot1d.BackColor = Color.LemonChiffon
            goed1d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "11" And quot1d.Text <> "1" And quot1d.Text <> "0" And quot1d.Text <> "" Then
            quot1d.BackColor = Color.SkyBlue
            quot1d.Text = ""
            fout1d.Visible = True
            foutx.Visible = True
        End If
        If lbTel9.Text = "21" And quot1d.Text = "10" Then
            quot1d.BackColor = Color.LemonChiffon
            goed1d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "21" And quot1d.Text <> "1" And quot1d.Text <> "0" And quot1d.Text <> "" Then
            quot1d.BackColor = Color.SkyBlue
            quot1d.Text = ""
            fout1d.Visible = True
            foutx.Visible = True
        End If
        If lbTel9.Text = "31" And quot1d.Text = "10" Then
            quot1d.BackColor = Color.LemonChiffon
            goed1d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "31" And quot1d.Text <> "1" And quot1d.Text <> "0" And quot1d.Text <> "" Then
            quot1d.BackColor = Color.SkyBlue
            quot1d.Text = ""
            fout1d.Visible = True
            foutx.Visible = True
        End If
        ' From here on every answer is a single digit, so no partial input needs to be exempt.
        If lbTel9.Text = "41" And quot1d.Text = "6" Then
            quot1d.BackColor = Color.LemonChiffon
            goed1d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "41" And quot1d.Text <> "6" And quot1d.Text <> "" Then
            quot1d.BackColor = Color.SkyBlue
            quot1d.Text = ""
            fout1d.Visible = True
            foutx.Visible = True
        End If
        If lbTel9.Text = "51" And quot1d.Text = "9" Then
            quot1d.BackColor = Color.LemonChiffon
            goed1d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "51" And quot1d.Text <> "9" And quot1d.Text <> "" Then
            quot1d.BackColor = Color.SkyBlue
            quot1d.Text = ""
            fout1d.Visible = True
            foutx.Visible = True
        End If
        If lbTel9.Text = "61" And quot1d.Text = "6" Then
            quot1d.BackColor = Color.LemonChiffon
            goed1d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "61" And quot1d.Text <> "6" And quot1d.Text <> "" Then
            quot1d.BackColor = Color.SkyBlue
            quot1d.Text = ""
            fout1d.Visible = True
            foutx.Visible = True
        End If
        ' Answers repeat across exercises ("41", "61" and "111" all expect "6"; "51" and "91"
        ' expect "9"), so each block's number and answer must be edited together.
        If lbTel9.Text = "71" And quot1d.Text = "8" Then
            quot1d.BackColor = Color.LemonChiffon
            goed1d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "71" And quot1d.Text <> "8" And quot1d.Text <> "" Then
            quot1d.BackColor = Color.SkyBlue
            quot1d.Text = ""
            fout1d.Visible = True
            foutx.Visible = True
        End If
        If lbTel9.Text = "81" And quot1d.Text = "4" Then
            quot1d.BackColor = Color.LemonChiffon
            goed1d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "81" And quot1d.Text <> "4" And quot1d.Text <> "" Then
            quot1d.BackColor = Color.SkyBlue
            quot1d.Text = ""
            fout1d.Visible = True
            foutx.Visible = True
        End If
        If lbTel9.Text = "91" And quot1d.Text = "9" Then
            quot1d.BackColor = Color.LemonChiffon
            goed1d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "91" And quot1d.Text <> "9" And quot1d.Text <> "" Then
            quot1d.BackColor = Color.SkyBlue
            quot1d.Text = ""
            fout1d.Visible = True
            foutx.Visible = True
        End If
        If lbTel9.Text = "101" And quot1d.Text = "4" Then
            quot1d.BackColor = Color.LemonChiffon
            goed1d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "101" And quot1d.Text <> "4" And quot1d.Text <> "" Then
            quot1d.BackColor = Color.SkyBlue
            quot1d.Text = ""
            fout1d.Visible = True
            foutx.Visible = True
        End If
        If lbTel9.Text = "111" And quot1d.Text = "6" Then
            quot1d.BackColor = Color.LemonChiffon
            goed1d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "111" And quot1d.Text <> "6" And quot1d.Text <> "" Then
            quot1d.BackColor = Color.SkyBlue
            quot1d.Text = ""
            fout1d.Visible = True
            foutx.Visible = True
        End If
        ' If one exercise number appeared in two blocks, both would run on each keystroke, and the
        ' wrong branch of one could clear an answer the other had just marked correct. Keeping
        ' each number in a single block prevents this.
        If lbTel9.Text = "121" And quot1d.Text = "8" Then
            quot1d.BackColor = Color.LemonChiffon
            goed1d.Visible = True
            goedx.Visible = True
        ElseIf lbTel9.Text = "121" And quot1d.Text <> "8" And quot1d.Text <> "" Then
            quot1d.BackColor = Color.SkyBlue
            quot1d.Text = ""
            fout1d.Visible = True
            foutx.Visible = True
        End If
    End Sub
End Class
