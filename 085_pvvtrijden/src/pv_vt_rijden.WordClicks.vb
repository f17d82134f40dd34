' Runs a two-round click exercise on this form, with the text of lbTel1 as the shared step counter
' that every word handler reads. Each position has a pair of labels. Clicking the plain label (lb1
' to lb10) at its step marks it light blue, shows the fout0 and foutx markers and fills raad4a and
' raad4b with a two-part question, without moving the counter. Clicking the matching "a" label at
' its step advances the counter by one, turns the plain label lemon chiffon, colours the "a" label
' red and shows goedx plus goed1 or goed2. The first round uses steps "1" to "10" and the second
' uses "11-", then "12" to "20", so items must be answered in order. The last five handlers only
' enable Timer80.
Partial Public Class pv_vt_rijden
    Inherits System.Windows.Forms.Form

#Region "Deklaraties"
#End Region

#Region "lb1"
    ''' <summary>
    ''' Reacts only when the counter names this item's position in either round. At any other step
    ''' the click does nothing, so words cannot be tried out of order.
    ''' </summary>
    Private Sub lb1_Click_1(sender As Object, e As EventArgs) Handles lb1.Click
        ' This is an exact string match, so "1" with stray spaces or any other text falls through
        ' both branches.
        If lbTel1.Text = "1" Then
            lb1.BackColor = Color.LightSkyBlue
            ' A wrong pick leaves lbTel1 unchanged, so the same step stays open and the right "a"
            ' label can still be clicked afterwards. The markers shown here are never hidden by
            ' any handler in this class.
            fout0.Visible = True
            ' The question is split across two labels: raad4a gets the leading word and raad4b the
            ' rest, ending with a question mark.
            raad4a.Text = "Vond"
            raad4b.Text = "u ?"
            foutx.Visible = True
        ElseIf lbTel1.Text = "11-" Then
            lb1.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Overtrad"
            raad4b.Text = "die chauffeur ?"
            foutx.Visible = True
        End If
    End Sub
#End Region

#Region "lb2"
    Private Sub lb2_Click_1(sender As Object, e As EventArgs) Handles lb2.Click
        ' Matches only "2" or "12", which lb1a produces after a right answer at step "1" or "11-".
        If lbTel1.Text = "2" Then
            lb2.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Leden"
            raad4b.Text = "veel mensen ?"
            foutx.Visible = True
        ElseIf lbTel1.Text = "12" Then
            lb2.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Besloten"
            raad4b.Text = "de buren ?"
            foutx.Visible = True
        End If

    End Sub
#End Region

#Region "lb3"
    ''' <summary>
    ''' Same pattern as lb1. The two branches differ only in the question text placed in raad4a and
    ''' raad4b.
    ''' </summary>
    Private Sub lb3_Click_1(sender As Object, e As EventArgs) Handles lb3.Click
        If lbTel1.Text = "3" Then
            lb3.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Schoten"
            raad4b.Text = "de jagers ?"
            foutx.Visible = True
        ElseIf lbTel1.Text = "13" Then
            lb3.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Genoten"
            raad4b.Text = "de bejaarden ?"
            foutx.Visible = True
        End If
    End Sub
#End Region

#Region "lb4"
    ''' <summary>
    ''' Active at step "4" or "14", reached only after lb3a has been answered.
    ''' </summary>
    Private Sub lb4_Click_1(sender As Object, e As EventArgs) Handles lb4.Click
        If lbTel1.Text = "4" Then
            lb4.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Sloot"
            raad4b.Text = "ik ?"
            foutx.Visible = True
        ElseIf lbTel1.Text = "14" Then
            lb4.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Verbond"
            raad4b.Text = "de dokter ?"
            foutx.Visible = True
        End If
    End Sub
#End Region

#Region "lb5"
    ''' <summary>
    ''' Active at step "5" or "15". A wrong click here never advances the round.
    ''' </summary>
    Private Sub lb5_Click_1(sender As Object, e As EventArgs) Handles lb5.Click
        If lbTel1.Text = "5" Then
            lb5.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "At"
            raad4b.Text = "Joris ?"
            foutx.Visible = True
        ElseIf lbTel1.Text = "15" Then
            lb5.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Verzonden"
            raad4b.Text = "mijn ouders ?"
            foutx.Visible = True
        End If
    End Sub
#End Region

#Region "lb6"
    ''' <summary>
    ''' Active at step "6" or "16".
    ''' </summary>
    Private Sub lb6_Click_1(sender As Object, e As EventArgs) Handles lb6.Click
        If lbTel1.Text = "6" Then
            lb6.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Bood"
            raad4b.Text = "oom ?"
            foutx.Visible = True
        ElseIf lbTel1.Text = "16" Then
            lb6.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Overleed"
            raad4b.Text = "de zieke oma ?"
            foutx.Visible = True
        End If
    End Sub
#End Region

#Region "lb7"
    ''' <summary>
    ''' Active at step "7" or "17".
    ''' </summary>
    Private Sub lb7_Click_1(sender As Object, e As EventArgs) Handles lb7.Click
        If lbTel1.Text = "7" Then
            lb7.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Vochten"
            raad4b.Text = "die bengels ?"
            foutx.Visible = True
        ElseIf lbTel1.Text = "17" Then
            lb7.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Vergaten"
            raad4b.Text = "veel kinderen ?"
            foutx.Visible = True
        End If
    End Sub
#End Region

#Region "lb8"
    ''' <summary>
    ''' Active at step "8" or "18".
    ''' </summary>
    Private Sub lb8_Click_1(sender As Object, e As EventArgs) Handles lb8.Click
        If lbTel1.Text = "8" Then
            lb8.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Sneed"
            raad4b.Text = "kleine Wim ?"
            foutx.Visible = True
        ElseIf lbTel1.Text = "18" Then
            lb8.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Begoot"
            raad4b.Text = "Pieter ?"
            foutx.Visible = True
        End If
    End Sub
#End Region

#Region "lb9"
    ''' <summary>
    ''' Active at step "9" or "19".
    ''' </summary>
    Private Sub lb9_Click_1(sender As Object, e As EventArgs) Handles lb9.Click
        If lbTel1.Text = "9" Then
            lb9.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Zaten"
            raad4b.Text = "jullie ?"
            foutx.Visible = True
        ElseIf lbTel1.Text = "19" Then
            lb9.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Ontsloot"
            raad4b.Text = "de directeur ?"
            foutx.Visible = True
        End If
    End Sub
#End Region

#Region "lb10"
    ''' <summary>
    ''' Handles the last item of each round, at step "10" or "20".
    ''' </summary>
    Private Sub lb10_Click_1(sender As Object, e As EventArgs) Handles lb10.Click
        If lbTel1.Text = "10" Then
            lb10.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Floten"
            raad4b.Text = "die kinderen ?"
            foutx.Visible = True
        ElseIf lbTel1.Text = "20" Then
            lb10.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Bereden"
            raad4b.Text = "mijn vrienden ?"
            foutx.Visible = True
        End If
    End Sub
#End Region

#Region "lb1a goed"
    ''' <summary>
    ''' This is the right answer for item 1. Advancing the counter is what unlocks item 2's
    ''' handlers.
    ''' </summary>
    Private Sub lb1a_Click(sender As Object, e As EventArgs) Handles lb1a.Click
        If lbTel1.Text = "1" Then
            ' Once the counter is "2", neither lb1 nor lb1a matches, so further clicks on them are
            ' ignored.
            lbTel1.Text = "2"
            ' LemonChiffon overwrites any LightSkyBlue that a wrong click left on lb1.
            lb1.BackColor = Color.LemonChiffon
            lb1a.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "11-" Then
            ' In round two the counter moves from "11-" to the plain "12", the form every later
            ' step uses.
            lbTel1.Text = "12"
            lb1.BackColor = Color.LemonChiffon
            lb1a.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        End If
    End Sub
#End Region

#Region "lb2a goed"
    Private Sub lb2a_Click(sender As Object, e As EventArgs) Handles lb2a.Click
        If lbTel1.Text = "2" Then
            lbTel1.Text = "3"
            lb2.BackColor = Color.LemonChiffon
            lb2a.ForeColor = Color.Red
            ' Odd items (1, 3, 5, 7, 9) show goed1 and even items show goed2, so the two markers
            ' alternate by position.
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
#End Region

#Region "lb3a goed"
    Private Sub lb3a_Click(sender As Object, e As EventArgs) Handles lb3a.Click
        ' Example: with lbTel1 at "3", clicking lb3a sets "4" and shows goed1. After that only lb4
        ' and lb4a respond, and a click on lb5 does nothing.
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
#End Region

#Region "lb4a goed"
    Private Sub lb4a_Click(sender As Object, e As EventArgs) Handles lb4a.Click
        If lbTel1.Text = "4" Then
            lbTel1.Text = "5"
            lb4.BackColor = Color.LemonChiffon
            lb4a.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "14" Then
            lbTel1.Text = "15"
            ' This branch has the same effects as the first one; only the order of the two colour
            ' changes differs.
            lb4a.ForeColor = Color.Red
            lb4.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        End If
    End Sub
#End Region

#Region "lb5a goed"
    Private Sub lb5a_Click(sender As Object, e As EventArgs) Handles lb5a.Click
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
#End Region

#Region "lb6a goed"
    Private Sub lb6a_Click(sender As Object, e As EventArgs) Handles lb6a.Click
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
#End Region

#Region "lb7a goed"
    Private Sub lb7a_Click(sender As Object, e As EventArgs) Handles lb7a.Click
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
#End Region

#Region "lb8a goed"
    Private Sub lb8a_Click(sender As Object, e As EventArgs) Handles lb8a.Click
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
#End Region

#Region "lb9a goed"
    Private Sub lb9a_Click(sender As Object, e As EventArgs) Handles lb9a.Click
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
#End Region

#Region "lb10a"
    ''' <summary>
    ''' Closes each round and follows the same pattern as the other "a" handlers.
    ''' </summary>
    Private Sub lb10a_Click(sender As Object, e As EventArgs) Handles lb10a.Click
        If lbTel1.Text = "10" Then
            ' The new value "11" is tested by no handler in this class, so the round-one items
            ' stop responding here. Round two starts only when the counter holds "11-".
            lbTel1.Text = "11"
            lb10.BackColor = Color.LemonChiffon
            lb10a.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "20" Then
            ' "21" is past every step tested here, so after this all word clicks in this class are
            ' ignored.
            lbTel1.Text = "21"
            lb10.BackColor = Color.LemonChiffon
            lb10a.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        End If
    End Sub
#End Region

    ''' <summary>
    ''' Clicking stam1a only enables Timer80. Whatever follows runs in that timer's Tick handler,
    ''' not here.
    ''' </summary>
    Private Sub stam1a_Click(sender As Object, e As EventArgs) Handles stam1a.Click
        Timer80.Enabled = True
    End Sub

    ''' <summary>
    ''' Same single action as stam1a: uitgang1a enables Timer80 and changes nothing else.
    ''' </summary>
    Private Sub uitgang1a_Click(sender As Object, e As EventArgs) Handles uitgang1a.Click
        Timer80.Enabled = True
    End Sub

    ''' <summary>
    ''' stam2a also only enables Timer80.
    ''' </summary>
    Private Sub stam2a_Click(sender As Object, e As EventArgs) Handles stam2a.Click
        Timer80.Enabled = True
    End Sub

    ''' <summary>
    ''' uitgang2a likewise only enables Timer80.
    ''' </summary>
    Private Sub uitgang2a_Click(sender As Object, e As EventArgs) Handles uitgang2a.Click
        Timer80.Enabled = True
    End Sub

    ''' <summary>
    ''' pv1a only enables Timer80 and leaves the counter and labels as they are.
    ''' </summary>
    Private Sub pv1a_Click(sender As Object, e As EventArgs) Handles pv1a.Click
        Timer80.Enabled = True
    End Sub
End Class
