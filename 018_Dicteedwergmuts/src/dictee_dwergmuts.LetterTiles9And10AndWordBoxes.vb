' Checks clicks on letter tiles 9 and 10 and reacts to edits and clicks on the word boxes, all by
' reading and writing controls on the form. Each tile handler compares the step counters lbTel1
' and lbTel2, held as label text, with fixed values. A match moves that counter on by one, writes
' a letter into an answer slot and switches feedback labels. No match shows the error labels and
' changes nothing else. Both tile handlers share these counters, so the step one handler reaches
' decides what the other accepts. The word-box text handlers rewrite the prompt in raad0 when a
' watched counter is not "0", and every word-box click switches Timer80 on.
Imports System.Data.SqlServerCe
Imports System.Math

Partial Public Class dictee_dwergmuts
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each branch matches one exact counter value and accepts this tile only at that step. For
    ''' example, with lbTel1 at "15", a click makes it "16", puts "g" in puz5a and shows goed1 and
    ''' goedx. lbTel1 is tested before lbTel2, so while lbTel1 holds one of its four values, the
    ''' lbTel2 branches are never reached.
    ''' </summary>
    Private Sub puz9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles puz9.Click
        If lbTel1.Text = "15" Then
            lbTel1.Text = "16"
            puz5a.Text = "g"
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "37" Then
            lbTel1.Text = "38"
            puz7a.Text = "c"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "63" Then
            lbTel1.Text = "64"
            puz3a.Text = "r"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel1.Text = "99" Then
            lbTel1.Text = "100"
            puz13a.Text = "t"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "40-" Then
            lbTel2.Text = "41"
            puz11a.Text = "k"
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel2.Text = "89" Then
            lbTel2.Text = "90"
            puz9a.Text = "o"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "99-" Then
            lbTel2.Text = "100"
            puz11a.Text = "t"
            goed2.Visible = True
            goedx.Visible = True
        Else
            fout1.Visible = True
            foutx.Visible = True
            Exit Sub
        End If
        ' This test runs only after a right branch, since a wrong click leaves the Sub above, so
        ' the file is set after right clicks whenever aan is visible. Setting URL on the Media Player control loads that file.
        If aan.Visible = True Then
            audio1.URL = "C:\Cyrono-cd\Geluiden\Media\goed1.wav"
        End If

    End Sub

    ''' <summary>
    ''' Follows the same pattern as puz9_Click, but with two accepted steps. Any other state counts
    ''' as a wrong click.
    ''' </summary>
    Private Sub puz10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles puz10.Click
        If lbTel1.Text = "36" Then
            lbTel1.Text = "37"
            puz6a.Text = "s"
            fout1.Visible = False
            raad3.Visible = False
        ElseIf lbTel2.Text = "89" Then
            lbTel2.Text = "90"
            puz9a.Text = "o"
            fout1.Visible = False
            raad3.Visible = False
        Else
            fout1.Visible = True
            foutx.Visible = True
            Exit Sub
        End If
        ' Only reached after a matching branch, so the sound follows right clicks only, and only
        ' while aan is visible.
        If aan.Visible = True Then
            audio1.URL = "C:\Cyrono-cd\Geluiden\Media\goed1.wav"
        End If
    End Sub

    ''' <summary>
    ''' Runs on every change to puz1a's text, including changes made by code. It rewrites the prompt
    ''' whenever at least one of lbTel1, lbTel2 or lbTel3 is not "0". When all three read "0", raad0
    ''' keeps its current text.
    ''' </summary>
    Private Sub puz1a_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles puz1a.TextChanged
        ' With the plain Or, all three comparisons are always evaluated. The result is the same as
        ' OrElse because none of them has side effects.
        If lbTel1.Text <> "0" Or lbTel2.Text <> "0" Or lbTel3.Text <> "0" Then
            raad0.Text = tbNaam.Text & ", klik op de juiste letters van het eerste deel."
        End If

    End Sub

    ''' <summary>
    ''' All ten woordN text handlers from here on are identical. Each puts tbNaam's text in front of
    ''' the same instruction when any of lbTel7, lbTel8 or lbTel9 is not "0". An empty name gives a
    ''' prompt starting with ", ".
    ''' </summary>
    Private Sub woord1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles woord1.TextChanged
        If lbTel7.Text <> "0" Or lbTel8.Text <> "0" Or lbTel9.Text <> "0" Then
            raad0.Text = tbNaam.Text & ", schrijf het eerste deel van het woord zonder fouten."
        End If
    End Sub

    ''' <summary>
    ''' Same check and prompt as woord1, driven only by the same three counters, so the box being
    ''' edited has no effect on the text.
    ''' </summary>
    Private Sub woord2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles woord2.TextChanged
        If lbTel7.Text <> "0" Or lbTel8.Text <> "0" Or lbTel9.Text <> "0" Then
            raad0.Text = tbNaam.Text & ", schrijf het eerste deel van het woord zonder fouten."
        End If
    End Sub

    Private Sub woord3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles woord3.TextChanged
        If lbTel7.Text <> "0" Or lbTel8.Text <> "0" Or lbTel9.Text <> "0" Then
            raad0.Text = tbNaam.Text & ", schrijf het eerste deel van het woord zonder fouten."
        End If
    End Sub

    Private Sub woord4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles woord4.TextChanged
        If lbTel7.Text <> "0" Or lbTel8.Text <> "0" Or lbTel9.Text <> "0" Then
            raad0.Text = tbNaam.Text & ", schrijf het eerste deel van het woord zonder fouten."
        End If
    End Sub

    Private Sub woord5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles woord5.TextChanged
        If lbTel7.Text <> "0" Or lbTel8.Text <> "0" Or lbTel9.Text <> "0" Then
            raad0.Text = tbNaam.Text & ", schrijf het eerste deel van het woord zonder fouten."
        End If
    End Sub

    Private Sub woord6_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles woord6.TextChanged
        If lbTel7.Text <> "0" Or lbTel8.Text <> "0" Or lbTel9.Text <> "0" Then
            raad0.Text = tbNaam.Text & ", schrijf het eerste deel van het woord zonder fouten."
        End If
    End Sub

    Private Sub woord7_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles woord7.TextChanged
        If lbTel7.Text <> "0" Or lbTel8.Text <> "0" Or lbTel9.Text <> "0" Then
            raad0.Text = tbNaam.Text & ", schrijf het eerste deel van het woord zonder fouten."
        End If
    End Sub

    Private Sub woord8_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles woord8.TextChanged
        If lbTel7.Text <> "0" Or lbTel8.Text <> "0" Or lbTel9.Text <> "0" Then
            raad0.Text = tbNaam.Text & ", schrijf het eerste deel van het woord zonder fouten."
        End If
    End Sub

    Private Sub woord9_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles woord9.TextChanged
        If lbTel7.Text <> "0" Or lbTel8.Text <> "0" Or lbTel9.Text <> "0" Then
            raad0.Text = tbNaam.Text & ", schrijf het eerste deel van het woord zonder fouten."
        End If

    End Sub

    ''' <summary>
    ''' Last of the ten identical text handlers. Changing the counters or the message means editing
    ''' each of them.
    ''' </summary>
    Private Sub woord10_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles woord10.TextChanged
        If lbTel7.Text <> "0" Or lbTel8.Text <> "0" Or lbTel9.Text <> "0" Then
            raad0.Text = tbNaam.Text & ", schrijf het eerste deel van het woord zonder fouten."
        End If
    End Sub

    ''' <summary>
    ''' All thirty click handlers (woord1 to woord10, woord1a to woord10a and woord1b to woord10b)
    ''' do only this. Which box was clicked is not recorded, so any later work cannot tell them
    ''' apart.
    ''' </summary>
    Private Sub woord1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles woord1.Click
        Timer80.Enabled = True
    End Sub

    Private Sub woord2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles woord2.Click
        Timer80.Enabled = True
    End Sub

    Private Sub woord3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles woord3.Click
        Timer80.Enabled = True
    End Sub

    Private Sub woord4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles woord4.Click
        Timer80.Enabled = True
    End Sub

    Private Sub woord5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles woord5.Click
        Timer80.Enabled = True
    End Sub

    Private Sub woord6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles woord6.Click
        Timer80.Enabled = True
    End Sub

    Private Sub woord7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles woord7.Click
        Timer80.Enabled = True
    End Sub

    Private Sub woord8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles woord8.Click
        Timer80.Enabled = True
    End Sub

    Private Sub woord9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles woord9.Click
        Timer80.Enabled = True
    End Sub

    Private Sub woord10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles woord10.Click
        Timer80.Enabled = True

    End Sub

    ''' <summary>
    ''' Same as the plain woordN clicks: the "a" boxes only enable Timer80.
    ''' </summary>
    Private Sub woord1a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles woord1a.Click
        Timer80.Enabled = True
    End Sub

    Private Sub woord2a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles woord2a.Click
        Timer80.Enabled = True
    End Sub

    Private Sub woord3a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles woord3a.Click
        Timer80.Enabled = True
    End Sub

    Private Sub woord4a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles woord4a.Click
        Timer80.Enabled = True
    End Sub

    Private Sub woord5a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles woord5a.Click
        Timer80.Enabled = True
    End Sub

    Private Sub woord6a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles woord6a.Click
        Timer80.Enabled = True
    End Sub

    Private Sub woord7a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles woord7a.Click
        Timer80.Enabled = True
    End Sub

    Private Sub woord8a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles woord8a.Click
        Timer80.Enabled = True
    End Sub

    Private Sub woord9a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles woord9a.Click
        Timer80.Enabled = True
    End Sub

    Private Sub woord10a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles woord10a.Click
        Timer80.Enabled = True
    End Sub

    ''' <summary>
    ''' The "b" boxes also only enable Timer80.
    ''' </summary>
    Private Sub woord1b_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles woord1b.Click
        Timer80.Enabled = True
    End Sub

    Private Sub woord2b_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles woord2b.Click
        Timer80.Enabled = True
    End Sub

    Private Sub woord3b_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles woord3b.Click
        Timer80.Enabled = True
    End Sub

    Private Sub woord4b_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles woord4b.Click
        Timer80.Enabled = True
    End Sub

    Private Sub woord5b_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles woord5b.Click
        Timer80.Enabled = True
    End Sub

    Private Sub woord6b_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles woord6b.Click
        Timer80.Enabled = True
    End Sub

    Private Sub woord7b_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles woord7b.Click
        Timer80.Enabled = True
    End Sub

    Private Sub woord8b_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles woord8b.Click
        Timer80.Enabled = True
    End Sub

    Private Sub woord9b_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles woord9b.Click
        Timer80.Enabled = True
    End Sub

    ''' <summary>
    ''' Declared without ByVal, which is the default for parameters in Visual Basic, so it behaves
    ''' like the other handlers.
    ''' </summary>
    Private Sub woord10b_Click(sender As System.Object, e As System.EventArgs) Handles woord10b.Click
        Timer80.Enabled = True
    End Sub
End Class
