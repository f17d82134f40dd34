' Runs a twenty-step click exercise in which the text of lbTel1 serves as the step counter shared
' by every handler. Each word label lbN (N from 1 to 10) acts only when the counter reads N or, in
' a second pass, N+10, with that pass's first step written as "11-". It then highlights itself
' light sky blue, shows fout0 and foutx, and fills raad4a and raad4b with the opening and closing
' words of a question. The matching answer label lbNa, under the same condition, moves the counter
' on one step, turns lbN lemon chiffon, reddens its own text and shows goedx plus goed1 or goed2,
' which makes the next word label the active one. The stam, uitgang and pv labels only switch
' Timer80 on.
Partial Public Class deelwoord1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Active only at step 1 or at "11-". The counter is compared as text, not as a number, so only
    ''' those exact strings match and any other value falls through with no effect.
    ''' </summary>
    Private Sub lb1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb1.Click
        ' The counter is not changed here, so clicking lb1 again at the same step just writes the
        ' same prompt; the step only advances through lb1a.
        If lbTel1.Text = "1" Then
            lb1.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Heb je"
            raad4b.Text = "beantwoord ?"
            foutx.Visible = True
        ElseIf lbTel1.Text = "11-" Then
            lb1.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Is je huistaak"
            raad4b.Text = "verbeterd ?"
            foutx.Visible = True
        End If
    End Sub


    ''' <summary>
    ''' Word label for steps 2 and 12. It goes live once lb1a has moved the counter to "2" or "12",
    ''' and goes dead again after lb2a advances it.
    ''' </summary>
    Private Sub lb2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb2.Click
        If lbTel1.Text = "2" Then
            lb2.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Heeft mijn zusje"
            raad4b.Text = "verbrand ?"
            foutx.Visible = True
        ElseIf lbTel1.Text = "12" Then
            lb2.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Is die brug"
            raad4b.Text = "voltooid ?"
            foutx.Visible = True
        End If
    End Sub


    ''' <summary>
    ''' Example: with the counter at "3", a click shows "Had ik" in raad4a and "verwacht ?" in
    ''' raad4b, and the counter stays at "3".
    ''' </summary>
    Private Sub lb3_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb3.Click
        If lbTel1.Text = "3" Then
            lb3.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Had ik"
            raad4b.Text = "verwacht ?"
            foutx.Visible = True
        ElseIf lbTel1.Text = "13" Then
            lb3.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Heb je"
            raad4b.Text = "verprutst ?"
            foutx.Visible = True
        End If
    End Sub


    ''' <summary>
    ''' Like every word label, this leaves fout0 and foutx visible; none of these handlers hides
    ''' them again.
    ''' </summary>
    Private Sub lb4_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb4.Click
        If lbTel1.Text = "4" Then
            lb4.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Heb je"
            raad4b.Text = "besteed ?"
            foutx.Visible = True
        ElseIf lbTel1.Text = "14" Then
            lb4.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Ben je"
            raad4b.Text = "doorweekt ?"
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' The question is split across raad4a and raad4b, so each branch must set both. Setting only
    ''' one would leave the other showing text from an earlier step.
    ''' </summary>
    Private Sub lb5_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb5.Click
        If lbTel1.Text = "5" Then
            lb5.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Heb je"
            raad4b.Text = "beslist ?"
            foutx.Visible = True
        ElseIf lbTel1.Text = "15" Then
            lb5.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Werd een zwembrevet"
            raad4b.Text = "overhandigd ?"
            foutx.Visible = True
        End If
    End Sub


    ''' <summary>
    ''' The blue highlight marks lb6 as the word being asked about until lb6a repaints it lemon
    ''' chiffon.
    ''' </summary>
    Private Sub lb6_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb6.Click
        If lbTel1.Text = "6" Then
            lb6.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Is het"
            raad4b.Text = "gelukt ?"
            foutx.Visible = True
        ElseIf lbTel1.Text = "16" Then
            lb6.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Was dat weer"
            raad4b.Text = "voorspeld ?"
            foutx.Visible = True
        End If
    End Sub


    ''' <summary>
    ''' Responds at steps 7 and 17, after lb6a has written "7" or "17".
    ''' </summary>
    Private Sub lb7_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb7.Click
        If lbTel1.Text = "7" Then
            lb7.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Heeft die"
            raad4b.Text = "veroorzaakt ?"
            foutx.Visible = True
        ElseIf lbTel1.Text = "17" Then
            lb7.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Is die boef"
            raad4b.Text = "ontsnapt ?"
            foutx.Visible = True
        End If
    End Sub


    ''' <summary>
    ''' Responds at steps 8 and 18, after lb7a has written "8" or "18".
    ''' </summary>
    Private Sub lb8_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb8.Click
        If lbTel1.Text = "8" Then
            lb8.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Is onze auto"
            raad4b.Text = "beschadigd ?"
            foutx.Visible = True
        ElseIf lbTel1.Text = "18" Then
            lb8.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Heeft mijn vriend"
            raad4b.Text = "overnacht ?"
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Responds at steps 9 and 19, after lb8a has written "9" or "19".
    ''' </summary>
    Private Sub lb9_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb9.Click
        If lbTel1.Text = "9" Then
            lb9.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Zijn we"
            raad4b.Text = "verhuisd ?"
            foutx.Visible = True
        ElseIf lbTel1.Text = "19" Then
            lb9.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Heb je"
            raad4b.Text = "ontkurkt ?"
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Last word label, for steps 10 and 20. After the second pass the counter reads "21", which no
    ''' handler here tests for, so every word and answer label then ignores clicks.
    ''' </summary>
    Private Sub lb10_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb10.Click
        If lbTel1.Text = "10" Then
            lb10.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Heeft de onderwijzer"
            raad4b.Text = "bestraft ?"
            foutx.Visible = True
        ElseIf lbTel1.Text = "20" Then
            lb10.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Werden de grootouders"
            raad4b.Text = "omhelsd ?"
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Answer label for step 1. Clicks at any other step do nothing, so answers can only be given
    ''' in step order.
    ''' </summary>
    Private Sub lb1a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb1a.Click
        ' Trace: "1" becomes "2", lb1 goes from sky blue to lemon chiffon, lb1a's text turns red,
        ' and goed1 and goedx appear. From then on only lb2 and lb2a react.
        If lbTel1.Text = "1" Then
            lbTel1.Text = "2"
            lb1.BackColor = Color.LemonChiffon
            lb1a.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "11-" Then
            lbTel1.Text = "12"
            lb1.BackColor = Color.LemonChiffon
            lb1a.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Even-numbered answers show goed2 and odd ones show goed1, so the two markers alternate along
    ''' the steps. No handler here hides either one.
    ''' </summary>
    Private Sub lb2a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb2a.Click
        If lbTel1.Text = "2" Then
            lbTel1.Text = "3"
            lb2.BackColor = Color.LemonChiffon
            lb2a.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "12" Then
            lbTel1.Text = "13"
            lb2.BackColor = Color.LemonChiffon
            lb2a.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Moves "3" to "4" or "13" to "14" and, as an odd step, shows goed1.
    ''' </summary>
    Private Sub lb3a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb3a.Click
        If lbTel1.Text = "3" Then
            lbTel1.Text = "4"
            lb3.BackColor = Color.LemonChiffon
            lb3a.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "13" Then
            lbTel1.Text = "14"
            lb3.BackColor = Color.LemonChiffon
            lb3a.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Moves "4" to "5" or "14" to "15". The second branch sets the two colours in the other order,
    ''' which changes nothing because they touch different controls.
    ''' </summary>
    Private Sub lb4a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb4a.Click
        If lbTel1.Text = "4" Then
            lbTel1.Text = "5"
            lb4.BackColor = Color.LemonChiffon
            lb4a.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "14" Then
            lbTel1.Text = "15"
            lb4a.ForeColor = Color.Red
            lb4.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Each answer label overwrites the counter with a fixed literal rather than adding one, so the
    ''' handler for step N must name the next step's string exactly.
    ''' </summary>
    Private Sub lb5a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb5a.Click
        If lbTel1.Text = "5" Then
            lbTel1.Text = "6"
            lb5.BackColor = Color.LemonChiffon
            lb5a.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "15" Then
            lbTel1.Text = "16"
            lb5.BackColor = Color.LemonChiffon
            lb5a.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Moves "6" to "7" or "16" to "17", then shows goed2 as an even step.
    ''' </summary>
    Private Sub lb6a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb6a.Click
        If lbTel1.Text = "6" Then
            lbTel1.Text = "7"
            lb6.BackColor = Color.LemonChiffon
            lb6a.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "16" Then
            lbTel1.Text = "17"
            lb6.BackColor = Color.LemonChiffon
            lb6a.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Moves "7" to "8" or "17" to "18", then shows goed1 as an odd step.
    ''' </summary>
    Private Sub lb7a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb7a.Click
        If lbTel1.Text = "7" Then
            lbTel1.Text = "8"
            lb7.BackColor = Color.LemonChiffon
            lb7a.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "17" Then
            lbTel1.Text = "18"
            lb7.BackColor = Color.LemonChiffon
            lb7a.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Moves "8" to "9" or "18" to "19", then shows goed2 as an even step.
    ''' </summary>
    Private Sub lb8a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb8a.Click
        If lbTel1.Text = "8" Then
            lbTel1.Text = "9"
            lb8.BackColor = Color.LemonChiffon
            lb8a.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "18" Then
            lbTel1.Text = "19"
            lb8.BackColor = Color.LemonChiffon
            lb8a.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Moves "9" to "10" or "19" to "20", handing the turn to lb10.
    ''' </summary>
    Private Sub lb9a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb9a.Click
        If lbTel1.Text = "9" Then
            lbTel1.Text = "10"
            lb9.BackColor = Color.LemonChiffon
            lb9a.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "19" Then
            lbTel1.Text = "20"
            lb9.BackColor = Color.LemonChiffon
            lb9a.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Final answer label. It writes "11" after the first pass and "21" after the second, the
    ''' highest counter value the code produces.
    ''' </summary>
    Private Sub lb10a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb10a.Click
        If lbTel1.Text = "10" Then
            lbTel1.Text = "11"
            lb10.BackColor = Color.LemonChiffon
            lb10a.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "20" Then
            lbTel1.Text = "21"
            lb10.BackColor = Color.LemonChiffon
            lb10a.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Starting Timer80 is the only effect. The counter and colours are left untouched, so these
    ''' labels can be clicked at any step.
    ''' </summary>
    Private Sub stam1a_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles stam1a.Click
        Timer80.Enabled = True
    End Sub

    ''' <summary>
    ''' Setting Enabled to True on a timer that is already running keeps it running without
    ''' restarting it, so repeated clicks on any of these labels add nothing.
    ''' </summary>
    Private Sub stam2a_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles stam2a.Click
        Timer80.Enabled = True
    End Sub

    Private Sub stam3a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles stam3a.Click
        Timer80.Enabled = True
    End Sub

    Private Sub uitgang1a_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uitgang1a.Click
        Timer80.Enabled = True
    End Sub

    Private Sub uitgang2a_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uitgang2a.Click
        Timer80.Enabled = True
    End Sub

    ''' <summary>
    ''' Like the stam and uitgang labels, pv1a has no step condition.
    ''' </summary>
    Private Sub pv1a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pv1a.Click
        Timer80.Enabled = True
    End Sub

End Class
