' Click handlers for a participle exercise in which each of ten rows offers a wrong label lbN and
' a right label lbNa. The text of lbTel1 is the shared step counter that decides which row is
' live. A click acts only when lbTel1 holds the number of that row's current sentence: "1" to "10"
' in round one, and "11-" or "12" to "20" in round two, so the same ten label pairs carry twenty
' sentences. A wrong pick marks lbN blue and shows a two-part hint question in raad4a and raad4b,
' together with fout0 and foutx. A right pick resets lbN's colour, turns lbNa red, shows a goed
' picture with goedx and moves the counter on. The remaining handlers, for the stam, voor,
' uitgang, ge and pv labels, each just enable Timer80.
Imports System.Data.SqlServerCe
Partial Public Class deelwoord3
    Inherits System.Windows.Forms.Form

    Private Sub lb1_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles lb1.Click
        ' Row 1 is the only row whose round-two value is not a plain number: it reacts to "11-",
        ' while every other row's round-two value is its row number plus ten.
        If lbTel1.Text = "1" Then
            ' The blue back colour stays until the right pick on lb1a sets LemonChiffon, and
            ' repeated wrong clicks just set it again.
            lb1.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Was de straat"
            raad4b.Text = "afgezet ?"
            ' No handler in this file hides fout0, foutx, goed1, goed2 or goedx again, so once any
            ' of them is shown it stays visible through later sentences.
            foutx.Visible = True
        ElseIf lbTel1.Text = "11-" Then
            lb1.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Hebben de kinderen"
            raad4b.Text = "doorgestapt ?"
            foutx.Visible = True

        End If
    End Sub
    ''' <summary>
    ''' A wrong pick never changes lbTel1. The pupil stays on the same sentence and can try again,
    ''' and the same hint is shown each time.
    ''' </summary>
    Private Sub lb2_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles lb2.Click
        ' The same label serves sentence 2 in round one and sentence 12 in round two. Only the
        ' hint text differs between the two branches.
        If lbTel1.Text = "2" Then
            lb2.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            ' The hint question is split over two labels: raad4a holds the opening words and
            ' raad4b holds the participle with the question mark.
            raad4a.Text = "Heb je je"
            raad4b.Text = "ingebeeld ?"
            foutx.Visible = True
        ElseIf lbTel1.Text = "12" Then
            lb2.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Heb je"
            raad4b.Text = "opgelost ?"
            foutx.Visible = True
        End If

    End Sub
    ''' <summary>
    ''' Wrong-pick handlers for rows 3 to 10 follow the lb1 pattern: row N reacts to lbTel1 "N" in
    ''' round one and "N+10" in round two, so lb3 reacts to "3" and "13".
    ''' </summary>
    Private Sub lb3_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles lb3.Click
        If lbTel1.Text = "3" Then
            lb3.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Is je potlood"
            raad4b.Text = "aangepunt ?"
            foutx.Visible = True
        ElseIf lbTel1.Text = "13" Then
            lb3.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Heeft die"
            raad4b.Text = "stukgegooid ?"
            foutx.Visible = True

        End If
    End Sub
    ''' <summary>
    ''' As an example, with lbTel1 at "14" a click here shows "Heb je ingevuld ?" in the hint
    ''' labels, and lbTel1 is still "14" afterwards.
    ''' </summary>
    Private Sub lb4_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles lb4.Click
        If lbTel1.Text = "4" Then
            lb4.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Is de schuur"
            raad4b.Text = "uitgebrand ?"
            foutx.Visible = True
        ElseIf lbTel1.Text = "14" Then
            lb4.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Heb je"
            raad4b.Text = "ingevuld ?"
            foutx.Visible = True
        End If

    End Sub
    ''' <summary>
    ''' Only the lbTel1 value decides what happens, so clicking lb5 while the counter is on another
    ''' sentence, say "4", does nothing at all, not even a colour change.
    ''' </summary>
    Private Sub lb5_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles lb5.Click
        If lbTel1.Text = "5" Then
            lb5.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Heeft mijn nicht"
            raad4b.Text = "opgepoetst ?"
            foutx.Visible = True
        ElseIf lbTel1.Text = "15" Then
            lb5.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Hebben we"
            raad4b.Text = "uitgerust ?"
            foutx.Visible = True
        End If

    End Sub
    Private Sub lb6_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles lb6.Click
        If lbTel1.Text = "6" Then
            lb6.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Heeft mijn buurman"
            raad4b.Text = "omgehakt ?"
            foutx.Visible = True
        ElseIf lbTel1.Text = "16" Then
            lb6.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Is die herfststorm"
            raad4b.Text = "uitgeraasd ?"
            foutx.Visible = True
        End If

    End Sub
    Private Sub lb7_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles lb7.Click
        If lbTel1.Text = "7" Then
            lb7.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Wordt een weg"
            raad4b.Text = "aangelegd ?"
            foutx.Visible = True
        ElseIf lbTel1.Text = "17" Then
            lb7.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Is dit boek"
            raad4b.Text = "ingenaaid ?"
            foutx.Visible = True
        End If

    End Sub
    Private Sub lb8_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles lb8.Click
        If lbTel1.Text = "8" Then
            lb8.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Werd de winnaar"
            raad4b.Text = "toegejuicht ?"
            foutx.Visible = True
        ElseIf lbTel1.Text = "18" Then
            lb8.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Is een vliegtuig"
            raad4b.Text = "neergestort ?"
            foutx.Visible = True
        End If

    End Sub
    Private Sub lb9_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles lb9.Click
        If lbTel1.Text = "9" Then
            lb9.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Is onze boswandeling"
            raad4b.Text = "uigesteld ?"
            foutx.Visible = True
        ElseIf lbTel1.Text = "19" Then
            lb9.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Hebben de pompiers"
            raad4b.Text = "leeggepompt ?"
            foutx.Visible = True
        End If

    End Sub
    ''' <summary>
    ''' Row 10 is the last of each round, and its round-two value "20" is the highest that any wrong
    ''' pick reacts to.
    ''' </summary>
    Private Sub lb10_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles lb10.Click
        If lbTel1.Text = "10" Then
            lb10.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Ben je"
            raad4b.Text = "teruggekeerd ?"
            foutx.Visible = True
        ElseIf lbTel1.Text = "20" Then
            lb10.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Hebben we"
            raad4b.Text = "ingehaald ?"
            foutx.Visible = True

        End If
    End Sub
    ''' <summary>
    ''' Only a right pick moves lbTel1 on by one. This is what unlocks the next sentence's handlers.
    ''' </summary>
    Private Sub lb1a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb1a.Click
        ' Moving from "1" to "2" hands control to lb2 and lb2a, whose first branches test for "2".
        ' From then on this handler is inert until the counter reads "11-".
        If lbTel1.Text = "1" Then
            ' The counter is advanced first, inside the matching branch. A second click on lb1a
            ' then finds "2" and falls through, so one sentence can never be counted twice.
            lbTel1.Text = "2"
            ' LemonChiffon replaces the LightSkyBlue that an earlier wrong pick on lb1 may have
            ' left. Marking lb1a red shows which form was right.
            lb1.BackColor = Color.LemonChiffon
            lb1a.ForeColor = Color.Red
            ' Odd sentences show goed1 and even sentences show goed2, so consecutive right answers
            ' alternate between the two pictures.
            goed1.Visible = True
            ' goedx is shown on every right pick, whatever the row, alongside whichever of goed1
            ' or goed2 that row uses.
            goedx.Visible = True
        ElseIf lbTel1.Text = "11-" Then
            ' Round two's first right pick writes "12" directly, so the counter leaves "11-" here
            ' and row 2's round-two branches take over.
            lbTel1.Text = "12"
            lb1.BackColor = Color.LemonChiffon
            lb1a.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Example: with lbTel1 at "2", one click here gives "3", makes lb2 LemonChiffon and lb2a red,
    ''' and shows goed2 and goedx. A second click finds "3" and does nothing.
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
    ''' From here to lb9a each right-pick handler maps "N" to "N+1" and "N+10" to "N+11", always
    ''' inside the branch that matched.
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
    Private Sub lb4a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb4a.Click
        If lbTel1.Text = "4" Then
            lbTel1.Text = "5"
            lb4.BackColor = Color.LemonChiffon
            lb4a.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "14" Then
            lbTel1.Text = "15"
            ' Here the colour changes come in the opposite order from the round-one branch. They
            ' touch different labels, so the order does not matter.
            lb4a.ForeColor = Color.Red
            lb4.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        End If
    End Sub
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
    ''' The counter is plain text compared as a whole string, so the value written here must match
    ''' exactly the string that lb7 and lb7a test for. Any mismatch would leave no handler reacting,
    ''' and the exercise would stall on that sentence.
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
    ''' The value written here, "10" or "20", is what row 10's handlers test for, so the next pick
    ''' completes the round.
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
    ''' The last sentence of each round ends the round's counting. Round one leaves "11" and round
    ''' two leaves "21".
    ''' </summary>
    Private Sub lb10a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb10a.Click
        If lbTel1.Text = "10" Then
            ' Writing "11" ends round one. lb1 and lb1a test for "11-" rather than "11", and no
            ' other row tests for "11", so with this value no answer click reacts.
            lbTel1.Text = "11"
            lb10.BackColor = Color.LemonChiffon
            lb10a.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "20" Then
            ' None of the shown handlers matches "21", so after this point every answer click does
            ' nothing.
            lbTel1.Text = "21"
            lb10.BackColor = Color.LemonChiffon
            lb10a.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Setting Enabled to True on a WinForms timer that is already running leaves it running
    ''' without restarting its interval, so repeated clicks here or on the other word-part labels do
    ''' not delay the next Tick.
    ''' </summary>
    Private Sub stam1a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles stam1a.Click
        Timer80.Enabled = True
    End Sub

    ''' <summary>
    ''' These handlers do not look at lbTel1, so they start Timer80 in any sentence and in either
    ''' round, even after the counter reaches "21".
    ''' </summary>
    Private Sub voor1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles voor1.Click
        Timer80.Enabled = True
    End Sub
    Private Sub stam2a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles stam2a.Click
        Timer80.Enabled = True
    End Sub
    Private Sub uitgang1a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uitgang1a.Click
        Timer80.Enabled = True
    End Sub
    Private Sub voor2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles voor2.Click
        Timer80.Enabled = True
    End Sub

    Private Sub voor3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles voor3.Click
        Timer80.Enabled = True
    End Sub
    ''' <summary>
    ''' ge2 behaves exactly like the stam, voor and uitgang handlers, and the result is the same
    ''' whichever of these labels is clicked first.
    ''' </summary>
    Private Sub ge2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ge2.Click
        Timer80.Enabled = True
    End Sub
    Private Sub stam3a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles stam3a.Click
        Timer80.Enabled = True
    End Sub
    Private Sub uitgang2a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles uitgang2a.Click
        Timer80.Enabled = True
    End Sub
    ''' <summary>
    ''' The only effect of this click is to start Timer80. Whatever Timer80 does happens in its Tick
    ''' handler, not here.
    ''' </summary>
    Private Sub pv1a_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pv1a.Click
        Timer80.Enabled = True
    End Sub
End Class
