' Reacts to clicks on ten pairs of word labels, lb1/lb1a to lb10/lb10a, and on the seven step
' boxes that btVerbeter_Click checks. The text of lbTel1 is the shared counter: pair n reacts only
' when it holds n in the first round or n + 10 in the second, except that the first pair tests
' "11-" for round two. Clicking lbN marks a wrong choice and puts a question into raad4a and
' raad4b. Clicking lbNa is the right choice and moves lbTel1 one step on, so the pairs must be
' solved in order. The box clicks only enable Timer80.
Partial Public Class deelwoord2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' lb2 to lb10 follow the same layout: one branch for the first-round number and one for the
    ''' second-round number, each making the same four changes and differing only in the question
    ''' text. lbTel1 is only read here, so repeated wrong clicks repeat the same changes without
    ''' moving on.
    ''' </summary>
    Private Sub lb1_Click_1(sender As System.Object, e As System.EventArgs) Handles lb1.Click

        ' Any other value of lbTel1 leaves the form untouched, so a click on a pair that does not
        ' belong to the current sentence does nothing.
        If lbTel1.Text = "1" Then
            ' The LightSkyBlue stays until lb1a is clicked for this sentence, because no
            ' wrong-choice handler sets the colour back.
            lb1.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            ' raad4a and raad4b together ask the question for this sentence. The participle in
            ' raad4b is the answer btVerbeter_Click expects in tb1 at lbTel4 step 1: "getroost"
            ' here and "geslipt" in the "11-" branch. The same match holds for every pair n and
            ' box tb n, for example "gesneeuwd" for lb10 and tb10 at step 10.
            raad4a.Text = "Heb ik"
            raad4b.Text = "getroost ?"
            ' Every wrong-choice branch shows fout0 together with foutx. The handlers here only
            ' ever set them visible and never hide them.
            foutx.Visible = True

        ElseIf lbTel1.Text = "11-" Then
            ' Only this pair uses "11-" as its second-round number. Every other pair uses its
            ' first-round number plus ten.
            lb1.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Zijn wat wagens"
            raad4b.Text = "geslipt ?"
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' This is a wrong-choice handler. lbTel1 is left unchanged, so the pupil stays on the same
    ''' sentence and can still pick lb2a. The clicked label turns LightSkyBlue to mark the mistake.
    ''' </summary>
    Private Sub lb2_Click_1(sender As System.Object, e As System.EventArgs) Handles lb2.Click
        If lbTel1.Text = "2" Then
            lb2.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Werd dat kind"
            raad4b.Text = "gered ?"
            foutx.Visible = True
        ElseIf lbTel1.Text = "12" Then
            lb2.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Heb je"
            raad4b.Text = "gewerkt ?"
            foutx.Visible = True
        End If

    End Sub

    Private Sub lb3_Click_1(sender As System.Object, e As System.EventArgs) Handles lb3.Click
        ' For lb3 the questions name "gearbeid" in round one and "geniesd" in round two, which are
        ' the tb3 answers at lbTel4 steps 3 and 13.
        If lbTel1.Text = "3" Then
            lb3.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Heeft papa"
            raad4b.Text = "gearbeid ?"
            foutx.Visible = True
        ElseIf lbTel1.Text = "13" Then
            lb3.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Heeft mijn neef"
            raad4b.Text = "geniesd ?"
            foutx.Visible = True
        End If
    End Sub

    Private Sub lb4_Click_1(sender As System.Object, e As System.EventArgs) Handles lb4.Click
        If lbTel1.Text = "4" Then
            lb4.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Werd er"
            raad4b.Text = "getwist ?"
            foutx.Visible = True
        ElseIf lbTel1.Text = "14" Then
            lb4.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Heb je"
            raad4b.Text = "gehoord ?"
            foutx.Visible = True
        End If

    End Sub

    Private Sub lb5_Click_1(sender As System.Object, e As System.EventArgs) Handles lb5.Click

        If lbTel1.Text = "5" Then
            lb5.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Is Peter"
            raad4b.Text = "gehaast ?"
            foutx.Visible = True
        ElseIf lbTel1.Text = "15" Then
            lb5.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Is mijn zus"
            raad4b.Text = "getrouwd ?"
            foutx.Visible = True
        End If
    End Sub

    Private Sub lb6_Click_1(sender As System.Object, e As System.EventArgs) Handles lb6.Click

        If lbTel1.Text = "6" Then
            lb6.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Heb jij"
            raad4b.Text = "getekend ?"
            foutx.Visible = True
        ElseIf lbTel1.Text = "16" Then
            lb6.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Werd de gauwdief"
            raad4b.Text = "gevonnist ?"
            foutx.Visible = True
        End If
    End Sub

    Private Sub lb7_Click_1(sender As System.Object, e As System.EventArgs) Handles lb7.Click
        If lbTel1.Text = "7" Then
            lb7.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Heeft mama"
            raad4b.Text = "gelegd ?"
            foutx.Visible = True
        ElseIf lbTel1.Text = "17" Then
            lb7.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Is dat hondje"
            raad4b.Text = "gevolgd ?"
            foutx.Visible = True
        End If

    End Sub

    Private Sub lb8_Click_1(sender As System.Object, e As System.EventArgs) Handles lb8.Click
        If lbTel1.Text = "8" Then
            lb8.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Heb ik"
            raad4b.Text = "geschaatst ?"
            foutx.Visible = True
        ElseIf lbTel1.Text = "18" Then
            lb8.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Heb je"
            raad4b.Text = "geopend ?"
            foutx.Visible = True
        End If
    End Sub

    Private Sub lb9_Click_1(sender As System.Object, e As System.EventArgs) Handles lb9.Click
        If lbTel1.Text = "9" Then
            lb9.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Was je wagen"
            raad4b.Text = "geparkeerd ?"
            foutx.Visible = True
        ElseIf lbTel1.Text = "19" Then
            lb9.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Heeft Koen"
            raad4b.Text = "gefopt ?"
            foutx.Visible = True
        End If
    End Sub

    Private Sub lb10_Click_1(sender As System.Object, e As System.EventArgs) Handles lb10.Click
        ' The tenth pair closes each round. Its questions name "gesneeuwd" and "geklopt", matching
        ' tb10 at lbTel4 steps 10 and 20.
        If lbTel1.Text = "10" Then
            lb10.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Heeft het"
            raad4b.Text = "gesneeuwd ?"
            foutx.Visible = True
        ElseIf lbTel1.Text = "20" Then
            lb10.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Wordt er"
            raad4b.Text = "geklopt ?"
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' This is a right-choice handler. It advances lbTel1 by one, so afterwards only the next
    ''' pair's handlers respond. For example, "1" becomes "2", and lb1 and lb1a stop reacting
    ''' because none of their branches tests "2".
    ''' </summary>
    Private Sub lb1a_Click(sender As System.Object, e As System.EventArgs) Handles lb1a.Click
        If lbTel1.Text = "1" Then
            lbTel1.Text = "2"
            ' The wrong option goes back to LemonChiffon, which undoes any LightSkyBlue left by an
            ' earlier wrong click, and the right option is coloured red.
            lb1.BackColor = Color.LemonChiffon
            ' The right label is marked through ForeColor, not BackColor, so lb1a keeps its
            ' background while lb1's background is reset.
            lb1a.ForeColor = Color.Red
            ' goed1 is used for odd sentence numbers and goed2 for even ones, so consecutive right
            ' answers alternate between the two pictures.
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "11-" Then
            ' "11-" moves on to the plain value "12". From the second sentence of round two
            ' onward, the counter reads as the first-round number plus ten.
            lbTel1.Text = "12"
            lb1.BackColor = Color.LemonChiffon
            lb1a.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        End If
    End Sub

    Private Sub lb2a_Click(sender As System.Object, e As System.EventArgs) Handles lb2a.Click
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

    Private Sub lb3a_Click(sender As System.Object, e As System.EventArgs) Handles lb3a.Click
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

    Private Sub lb4a_Click(sender As System.Object, e As System.EventArgs) Handles lb4a.Click
        If lbTel1.Text = "4" Then
            lbTel1.Text = "5"
            lb4.BackColor = Color.LemonChiffon
            lb4a.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "14" Then
            lbTel1.Text = "15"
            ' These two assignments come in the opposite order from the first branch. Neither
            ' reads the other, so both branches end in the same state.
            lb4a.ForeColor = Color.Red
            lb4.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        End If
    End Sub

    Private Sub lb5a_Click(sender As System.Object, e As System.EventArgs) Handles lb5a.Click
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

    Private Sub lb6a_Click(sender As System.Object, e As System.EventArgs) Handles lb6a.Click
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

    Private Sub lb7a_Click(sender As System.Object, e As System.EventArgs) Handles lb7a.Click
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

    Private Sub lb8a_Click(sender As System.Object, e As System.EventArgs) Handles lb8a.Click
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

    Private Sub lb9a_Click(sender As System.Object, e As System.EventArgs) Handles lb9a.Click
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

    Private Sub lb10a_Click(sender As System.Object, e As System.EventArgs) Handles lb10a.Click
        If lbTel1.Text = "10" Then
            ' The value written here is "11", not "11-". No pair in this class tests "11", so
            ' after sentence 10 every pair click is ignored until lbTel1 holds "11-", where round
            ' two begins.
            lbTel1.Text = "11"
            lb10.BackColor = Color.LemonChiffon
            lb10a.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "20" Then
            ' After sentence 20, lbTel1 becomes "21", a value no handler in this class tests, so
            ' every label click is ignored from then on.
            lbTel1.Text = "21"
            ' Recolouring still runs on the last sentence, so lb10 ends LemonChiffon and lb10a
            ' red, the same end state as every solved pair.
            lb10.BackColor = Color.LemonChiffon
            lb10a.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Each of these handlers only switches Timer80 on. None of them reads or changes lbTel1, so
    ''' they do not affect which sentence is current.
    ''' </summary>
    Private Sub stam1a_Click_1(sender As System.Object, e As System.EventArgs) Handles stam1a.Click

        ' The seven boxes with a handler here are stam1a, stam2a, stam3a, uitgang1a, uitgang2a,
        ' ge2 and pv1a. These are exactly the boxes btVerbeter_Click checks in its lbTel2 and
        ' lbTel3 steps. tb1 to tb10 have no click handler in this file.
        Timer80.Enabled = True

    End Sub

    Private Sub stam2a_Click_1(sender As System.Object, e As System.EventArgs) Handles stam2a.Click

        Timer80.Enabled = True

    End Sub

    Private Sub stam3a_Click(sender As System.Object, e As System.EventArgs) Handles stam3a.Click
        Timer80.Enabled = True
    End Sub

    Private Sub uitgang1a_Click_1(sender As System.Object, e As System.EventArgs) Handles uitgang1a.Click

        Timer80.Enabled = True
    End Sub

    Private Sub uitgang2a_Click_1(sender As System.Object, e As System.EventArgs) Handles uitgang2a.Click

        Timer80.Enabled = True
    End Sub

    Private Sub ge2_Click(sender As System.Object, e As System.EventArgs) Handles ge2.Click
        Timer80.Enabled = True
    End Sub

    ''' <summary>
    ''' pv1a is the box for the full participle, the seventh step of each verb in btVerbeter_Click.
    ''' Its click does the same as the other six.
    ''' </summary>
    Private Sub pv1a_Click(sender As System.Object, e As System.EventArgs) Handles pv1a.Click

        Timer80.Enabled = True

    End Sub
End Class
