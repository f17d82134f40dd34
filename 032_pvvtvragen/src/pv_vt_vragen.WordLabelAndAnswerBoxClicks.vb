' Runs a stepwise exercise on this form, with the text of lbTel1 acting as a shared step counter
' that decides which of ten word labels (lb1 to lb10) and their paired answer labels (lb1a to
' lb10a) react to a click. Clicking the current step's word label colours it light blue, shows
' fout0 and foutx, and writes a two-part question into raad4a and raad4b. Clicking the matching
' answer label moves the counter one step on, colours the word label lemon chiffon and the answer
' label red, and shows goed1 or goed2 together with goedx. Each label pair serves two steps, one
' from 1 to 10 and one ten higher, so the same ten pairs are used in a second round. Five further
' labels only switch Timer80 on.
Partial Public Class pv_vt_vragen
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reacts only when the counter reads "1" or "11-"; at any other step a click on lb1 changes
    ''' nothing. Both branches differ only in the question text, so a change to the highlight or the
    ''' shown controls must be made in both branches here and in lb2 to lb10.
    ''' </summary>
    Private Sub lb1_Click_1(sender As Object, e As EventArgs) Handles lb1.Click
        If lbTel1.Text = "1" Then
            lb1.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            ' raad4a gets the past-tense verb and raad4b the rest of the question, ending in a
            ' question mark; the two are always set together, so they never show parts from
            ' different steps.
            raad4a.Text = "Zong"
            raad4b.Text = "die?"
            foutx.Visible = True
        ElseIf lbTel1.Text = "11-" Then
            lb1.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Overwonnen"
            raad4b.Text = "jullie ?"
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' The counter is compared as text, so "2" and "12" are separate values: at "12" a click on lb2
    ''' shows "Versprak" / "ik ?" instead of the first-round question.
    ''' </summary>
    Private Sub lb2_Click_1(sender As Object, e As EventArgs) Handles lb2.Click
        If lbTel1.Text = "2" Then
            lb2.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Keken"
            raad4b.Text = "de kinderen ?"
            foutx.Visible = True
        ElseIf lbTel1.Text = "12" Then
            lb2.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Versprak"
            raad4b.Text = "ik ?"
            foutx.Visible = True
        End If
    End Sub

    Private Sub lb3_Click_1(sender As Object, e As EventArgs) Handles lb3.Click
        If lbTel1.Text = "3" Then
            lb3.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Zwierf"
            raad4b.Text = "die man ?"
            foutx.Visible = True
        ElseIf lbTel1.Text = "13" Then
            lb3.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Begoot"
            raad4b.Text = "hij ?"
            foutx.Visible = True
        End If
    End Sub

    Private Sub lb4_Click_1(sender As Object, e As EventArgs) Handles lb4.Click
        If lbTel1.Text = "4" Then
            lb4.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Wierpen"
            raad4b.Text = "de vissers ?"
            foutx.Visible = True
        ElseIf lbTel1.Text = "14" Then
            lb4.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Verkozen"
            raad4b.Text = "de kleuters ?"
            foutx.Visible = True
        End If
    End Sub

    Private Sub lb5_Click_1(sender As Object, e As EventArgs) Handles lb5.Click
        If lbTel1.Text = "5" Then
            lb5.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Wonnen"
            raad4b.Text = "wij ?"
            foutx.Visible = True
        ElseIf lbTel1.Text = "15" Then
            lb5.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Verdwenen"
            raad4b.Text = "twee tennisballen ?"
            foutx.Visible = True
        End If
    End Sub
    
    Private Sub lb6_Click_1(sender As Object, e As EventArgs) Handles lb6.Click
        If lbTel1.Text = "6" Then
            lb6.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Bleven"
            raad4b.Text = "de kleuters ?"
            foutx.Visible = True
        ElseIf lbTel1.Text = "16" Then
            lb6.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Vertrokken"
            raad4b.Text = "de zesdeklassers ?"
            foutx.Visible = True
        End If
    End Sub

    Private Sub lb7_Click_1(sender As Object, e As EventArgs) Handles lb7.Click
        If lbTel1.Text = "7" Then
            lb7.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Gaf"
            raad4b.Text = "de gangster ?"
            foutx.Visible = True
        ElseIf lbTel1.Text = "17" Then
            lb7.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Begreep"
            raad4b.Text = "Els ?"
            foutx.Visible = True
        End If
    End Sub

    Private Sub lb8_Click_1(sender As Object, e As EventArgs) Handles lb8.Click
        If lbTel1.Text = "8" Then
            lb8.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Vroeg"
            raad4b.Text = "Jan ?"
            foutx.Visible = True
        ElseIf lbTel1.Text = "18" Then
            lb8.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Begaven"
            raad4b.Text = "zoveel huizen ?"
            foutx.Visible = True
        End If
    End Sub

    Private Sub lb9_Click_1(sender As Object, e As EventArgs) Handles lb9.Click
        If lbTel1.Text = "9" Then
            lb9.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Trof"
            raad4b.Text = "zijn pijl ?"
            foutx.Visible = True
        ElseIf lbTel1.Text = "19" Then
            lb9.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Verschool"
            raad4b.Text = "kleine Dirk ?"
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' The last word label covers steps 10 and 20, the final step of each round.
    ''' </summary>
    Private Sub lb10_Click_1(sender As Object, e As EventArgs) Handles lb10.Click
        If lbTel1.Text = "10" Then
            lb10.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Traden"
            raad4b.Text = "Sint en Piet ?"
            foutx.Visible = True
        ElseIf lbTel1.Text = "20" Then
            lb10.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Bewoog"
            raad4b.Text = "het slachtoffer ?"
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' An answer label acts only at its own step, so answer labels clicked out of order have no
    ''' effect. A second click on the same label also does nothing, because the first click has
    ''' already moved the counter on.
    ''' </summary>
    Private Sub lb1a_Click(sender As Object, e As EventArgs) Handles lb1a.Click
        If lbTel1.Text = "1" Then
            ' Writing the next step's text is what activates lb2 and lb2a. For example, "1"
            ' becomes "2", after which this handler and lb1_Click_1 ignore further clicks.
            lbTel1.Text = "2"
            ' This overwrites the LightSkyBlue that lb1_Click_1 may have set. Neither handler
            ' depends on the other, so the answer can be clicked without clicking the word first.
            lb1.BackColor = Color.LemonChiffon
            lb1a.ForeColor = Color.Red
            ' Odd-numbered pairs show goed1 and even-numbered pairs show goed2, so consecutive
            ' steps alternate between them; none of these handlers hides either control again.
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "11-" Then
            ' In the second round, "11-" moves to "12", which activates the second branches of lb2
            ' and lb2a.
            lbTel1.Text = "12"
            lb1.BackColor = Color.LemonChiffon
            lb1a.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        End If
    End Sub

    Private Sub lb2a_Click(sender As Object, e As EventArgs) Handles lb2a.Click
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
    ''' Step 3 moves to "4" and step 13 to "14"; lb3 is an odd pair, so it shows goed1 like lb1.
    ''' </summary>
    Private Sub lb3a_Click(sender As Object, e As EventArgs) Handles lb3a.Click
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
    ''' Step 4 moves to "5" and step 14 to "15"; as an even pair it shows goed2.
    ''' </summary>
    Private Sub lb4a_Click(sender As Object, e As EventArgs) Handles lb4a.Click
        If lbTel1.Text = "4" Then
            lbTel1.Text = "5"
            lb4.BackColor = Color.LemonChiffon
            lb4a.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "14" Then
            lbTel1.Text = "15"
            ' The two colour assignments are in the reverse order of the first branch. Both run
            ' within the same click handler, so the result looks the same.
            lb4a.ForeColor = Color.Red
            lb4.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        End If
    End Sub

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

    ''' <summary>
    ''' Step 7 moves to "8" and step 17 to "18", activating the lb8 pair for the matching round.
    ''' </summary>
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

    ''' <summary>
    ''' Closes each round by moving the counter past the last step of that round.
    ''' </summary>
    Private Sub lb10a_Click(sender As Object, e As EventArgs) Handles lb10a.Click
        If lbTel1.Text = "10" Then
            ' Step 10 becomes "11". The lb1 handlers test for "11-", so they react again only once
            ' the counter holds that exact text.
            lbTel1.Text = "11"
            lb10.BackColor = Color.LemonChiffon
            lb10a.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "20" Then
            ' After "21", no handler in this file matches the counter, so all twenty word and
            ' answer labels stop reacting.
            lbTel1.Text = "21"
            lb10.BackColor = Color.LemonChiffon
            lb10a.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' stam1a, uitgang1a, stam2a, uitgang2a and pv1a have the same single effect, switching Timer80
    ''' on. They ignore lbTel1, so they work at any step, and a repeated click just sets Enabled to
    ''' True again.
    ''' </summary>
    Private Sub stam1a_Click(sender As Object, e As EventArgs) Handles stam1a.Click
        Timer80.Enabled = True
    End Sub

    Private Sub uitgang1a_Click(sender As Object, e As EventArgs) Handles uitgang1a.Click
        Timer80.Enabled = True
    End Sub

    Private Sub stam2a_Click(sender As Object, e As EventArgs) Handles stam2a.Click
        Timer80.Enabled = True
    End Sub

    Private Sub uitgang2a_Click(sender As Object, e As EventArgs) Handles uitgang2a.Click
        Timer80.Enabled = True
    End Sub

    Private Sub pv1a_Click(sender As Object, e As EventArgs) Handles pv1a.Click
        Timer80.Enabled = True
    End Sub
End Class
