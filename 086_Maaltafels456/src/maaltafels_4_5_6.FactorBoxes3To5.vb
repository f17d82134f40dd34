' Checks a pupil's answers in the text boxes fac3, fac4 and fac5 each time their text changes,
' against an expected digit chosen by the state held in the labels lbTel3 and lbTel6. Each handler
' runs an ordered ElseIf chain. A correct digit for the current state colours the box pale yellow,
' shows the right-answer pictures and moves the state label one step on. Any other non-empty text
' colours the box blue, clears it and shows the wrong-answer pictures. Because each handler reacts
' only to states the previous box produced, a sequence must be answered in the order fac3, fac4,
' fac5.
Partial Public Class maaltafels_4_5_6
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The texts of lbTel3 and lbTel6 hold the current step of the exercise. The handlers below
    ''' compare them as exact strings, so any other text in these labels matches no branch and
    ''' disables the checks.
    ''' </summary>
    Friend WithEvents lbTel6 As System.Windows.Forms.Label
    ''' <summary>
    ''' In a state with two digits, the last digit counts the steps. A state ending in 1 starts a
    ''' sequence and each correct answer adds one, so lbTel3 "51" becomes "52" after fac3, "53"
    ''' after fac4 and "54" after fac5. No handler here tests a state ending in 4.
    ''' </summary>
    Friend WithEvents lbTel3 As System.Windows.Forms.Label

    ''' <summary>
    ''' Checks the fac3 box on every text change. The first branch whose state label and typed text
    ''' match decides, and lbTel3 states are tested before lbTel6 states. If both labels hold a
    ''' matching state, lbTel3 wins.
    ''' </summary>
    Private Sub fac3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fac3.TextChanged
        ' A correct answer moves the state label one step on, for example from "51" to "52". That
        ' hands the turn to the fac4 box, and later edits here no longer match this branch.
        If (lbTel3.Text = "51") And (fac3.Text = "6") Then
            ' Worked trace: with lbTel3 at "51" and the pupil typing "6", this branch sets "52".
            ' The fac4 handler then expects "4" and the fac5 handler expects "5", which ends the
            ' sequence at "54".
            lbTel3.Text = "52"
            fac3.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf (lbTel3.Text = "51") And ((fac3.Text <> "6") And (fac3.Text <> "")) Then
            fac3.BackColor = Color.LightSkyBlue
            ' The state is not changed on a wrong answer, so the pupil retries the same step. The
            ' box stays blue until a correct answer turns it pale yellow.
            fac3.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf (lbTel3.Text = "61") And (fac3.Text = "6") Then
            ' For the lbTel3 "61" sequence the three boxes expect 6, 7 and 5 in turn.
            lbTel3.Text = "62"
            fac3.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf (lbTel3.Text = "61") And ((fac3.Text <> "6") And (fac3.Text <> "")) Then
            fac3.BackColor = Color.LightSkyBlue
            fac3.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf (lbTel3.Text = "71") And (fac3.Text = "6") Then
            ' For the lbTel3 "71" sequence the three boxes expect 6, 3 and 5 in turn.
            lbTel3.Text = "72"
            fac3.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf (lbTel3.Text = "71") And ((fac3.Text <> "6") And (fac3.Text <> "")) Then
            fac3.BackColor = Color.LightSkyBlue
            fac3.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf (lbTel3.Text = "81") And (fac3.Text = "6") Then
            ' For the lbTel3 "81" sequence the three boxes expect 6, 8 and 5 in turn.
            lbTel3.Text = "82"
            fac3.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf (lbTel3.Text = "81") And ((fac3.Text <> "6") And (fac3.Text <> "")) Then
            fac3.BackColor = Color.LightSkyBlue
            fac3.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf (lbTel6.Text = "41") And (fac3.Text = "4") Then
            ' For the lbTel6 "41" sequence the boxes expect 4, 8 and 5, ending at "44".
            lbTel6.Text = "42"
            fac3.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf (lbTel6.Text = "41") And ((fac3.Text <> "4") And (fac3.Text <> "")) Then
            fac3.BackColor = Color.LightSkyBlue
            fac3.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf (lbTel6.Text = "51") And (fac3.Text = "4") Then
            ' For the lbTel6 "51" sequence the boxes expect 4, 3 and 5, ending at "54".
            lbTel6.Text = "52"
            fac3.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf (lbTel6.Text = "51") And ((fac3.Text <> "4") And (fac3.Text <> "")) Then
            fac3.BackColor = Color.LightSkyBlue
            fac3.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf (lbTel6.Text = "61") And (fac3.Text = "4") Then
            ' For the lbTel6 "61" sequence the boxes expect 4, 7 and 5, ending at "64".
            lbTel6.Text = "62"
            fac3.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf (lbTel6.Text = "61") And ((fac3.Text <> "4") And (fac3.Text <> "")) Then
            fac3.BackColor = Color.LightSkyBlue
            fac3.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Checks the fac4 box, the second step of each sequence. A state ending in 2 is only reached
    ''' through a correct fac3 answer.
    ''' </summary>
    Private Sub fac4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fac4.TextChanged
        ' Typing here while neither label holds a state ending in 2 matches no branch. The text
        ' then stays as typed and the colour is left unchanged.
        If (lbTel3.Text = "52") And (fac4.Text = "4") Then
            lbTel3.Text = "53"
            fac4.BackColor = Color.LemonChiffon
            ' The accepted digit is copied to the fac6 label, so the typed factor also appears
            ' there.
            fac6.Text = "4"
            ' The second step shows goed2a, where the fac3 and fac5 steps show goed1a. goedx and
            ' the wrong-answer pictures are shared by all three boxes.
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf (lbTel3.Text = "52") And ((fac4.Text <> "4") And (fac4.Text <> "")) Then
            ' A wrong answer leaves fac6 untouched, so it keeps whatever text it had before.
            fac4.BackColor = Color.LightSkyBlue
            fac4.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf (lbTel3.Text = "62") And (fac4.Text = "7") Then
            ' For lbTel3 "62" the expected second factor is 7, and the same digit is written to
            ' fac6.
            lbTel3.Text = "63"
            fac4.BackColor = Color.LemonChiffon
            fac6.Text = "7"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf (lbTel3.Text = "62") And ((fac4.Text <> "7") And (fac4.Text <> "")) Then
            fac4.BackColor = Color.LightSkyBlue
            fac4.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf (lbTel3.Text = "72") And (fac4.Text = "3") Then
            lbTel3.Text = "73"
            fac4.BackColor = Color.LemonChiffon
            fac6.Text = "3"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf (lbTel3.Text = "72") And ((fac4.Text <> "3") And (fac4.Text <> "")) Then
            fac4.BackColor = Color.LightSkyBlue
            fac4.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf (lbTel3.Text = "82") And (fac4.Text = "8") Then
            lbTel3.Text = "83"
            fac4.BackColor = Color.LemonChiffon
            fac6.Text = "8"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf (lbTel3.Text = "82") And ((fac4.Text <> "8") And (fac4.Text <> "")) Then
            fac4.BackColor = Color.LightSkyBlue
            fac4.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf (lbTel6.Text = "42") And (fac4.Text = "8") Then
            lbTel6.Text = "43"
            fac4.BackColor = Color.LemonChiffon
            fac6.Text = "8"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf (lbTel6.Text = "42") And ((fac4.Text <> "8") And (fac4.Text <> "")) Then
            fac4.BackColor = Color.LightSkyBlue
            fac4.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf (lbTel6.Text = "52") And (fac4.Text = "3") Then
            lbTel6.Text = "53"
            fac4.BackColor = Color.LemonChiffon
            fac6.Text = "3"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf (lbTel6.Text = "52") And ((fac4.Text <> "3") And (fac4.Text <> "")) Then
            fac4.BackColor = Color.LightSkyBlue
            fac4.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf (lbTel6.Text = "62") And (fac4.Text = "7") Then
            lbTel6.Text = "63"
            fac4.BackColor = Color.LemonChiffon
            fac6.Text = "7"
            goed2a.Visible = True
            goedx.Visible = True
        ElseIf (lbTel6.Text = "62") And ((fac4.Text <> "7") And (fac4.Text <> "")) Then
            fac4.BackColor = Color.LightSkyBlue
            fac4.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Checks the fac5 box. It is the only step for states "1", "11", "21", "31" and "41" of
    ''' lbTel3. For states ending in 3 it is the last step of a sequence.
    ''' </summary>
    Private Sub fac5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fac5.TextChanged
        ' Every answer is compared as one exact character, and the check runs on each keystroke.
        ' The first character typed therefore decides, and text such as " 5" or "05" counts as
        ' wrong.
        If (lbTel3.Text = "1") And (fac5.Text = "5") Then
            ' For lbTel3 states "1", "11", "21" and "31", fac5 is the only box tested, and one
            ' correct "5" moves the state to "2", "12", "22" or "32". None of these handlers tests
            ' those states afterwards.
            lbTel3.Text = "2"
            fac5.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf (lbTel3.Text = "1") And ((fac5.Text <> "5") And (fac5.Text <> "")) Then
            fac5.BackColor = Color.LightSkyBlue
            ' The picture of a wrong answer is only made visible here, never hidden. The same
            ' holds for the pictures of a right answer.
            fac5.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf (lbTel3.Text = "11") And (fac5.Text = "5") Then
            lbTel3.Text = "12"
            fac5.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf (lbTel3.Text = "11") And ((fac5.Text <> "5") And (fac5.Text <> "")) Then
            fac5.BackColor = Color.LightSkyBlue
            fac5.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf (lbTel3.Text = "21") And (fac5.Text = "5") Then
            lbTel3.Text = "22"
            fac5.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf (lbTel3.Text = "21") And ((fac5.Text <> "5") And (fac5.Text <> "")) Then
            fac5.BackColor = Color.LightSkyBlue
            fac5.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf (lbTel3.Text = "31") And (fac5.Text = "5") Then
            lbTel3.Text = "32"
            fac5.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf (lbTel3.Text = "31") And ((fac5.Text <> "5") And (fac5.Text <> "")) Then
            fac5.BackColor = Color.LightSkyBlue
            fac5.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf (lbTel3.Text = "41") And (fac5.Text = "5") Then
            ' lbTel3 "41" moves to "42", a state that none of these three handlers tests for
            ' lbTel3. By contrast, lbTel6 "42" does lead on to fac4.
            lbTel3.Text = "42"
            fac5.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf (lbTel3.Text = "41") And ((fac5.Text <> "5") And (fac5.Text <> "")) Then
            fac5.BackColor = Color.LightSkyBlue
            fac5.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf (lbTel3.Text = "53") And (fac5.Text = "5") Then
            ' "53" can only come from a correct fac4 answer in state "52". Setting "54" therefore
            ' closes a sequence that got 6, 4 and 5 in order.
            lbTel3.Text = "54"
            fac5.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf (lbTel3.Text = "53") And ((fac5.Text <> "5") And (fac5.Text <> "")) Then
            fac5.BackColor = Color.LightSkyBlue
            fac5.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf (lbTel3.Text = "63") And (fac5.Text = "5") Then
            lbTel3.Text = "64"
            fac5.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf (lbTel3.Text = "63") And ((fac5.Text <> "5") And (fac5.Text <> "")) Then
            fac5.BackColor = Color.LightSkyBlue
            fac5.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf (lbTel3.Text = "73") And (fac5.Text = "5") Then
            lbTel3.Text = "74"
            fac5.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf (lbTel3.Text = "73") And ((fac5.Text <> "5") And (fac5.Text <> "")) Then
            fac5.BackColor = Color.LightSkyBlue
            fac5.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf (lbTel3.Text = "83") And (fac5.Text = "5") Then
            lbTel3.Text = "84"
            fac5.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf (lbTel3.Text = "83") And ((fac5.Text <> "5") And (fac5.Text <> "")) Then
            fac5.BackColor = Color.LightSkyBlue
            fac5.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf (lbTel6.Text = "1") And (fac5.Text = "5") Then
            ' The lbTel6 single-step states "1", "11", "21" and "31" behave like their lbTel3
            ' counterparts. They are tested only when lbTel3 matches none of the earlier branches.
            lbTel6.Text = "2"
            fac5.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf (lbTel6.Text = "1") And ((fac5.Text <> "5") And (fac5.Text <> "")) Then
            fac5.BackColor = Color.LightSkyBlue
            fac5.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf (lbTel6.Text = "11") And (fac5.Text = "5") Then
            lbTel6.Text = "12"
            fac5.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf (lbTel6.Text = "11") And ((fac5.Text <> "5") And (fac5.Text <> "")) Then
            fac5.BackColor = Color.LightSkyBlue
            fac5.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf (lbTel6.Text = "21") And (fac5.Text = "5") Then
            lbTel6.Text = "22"
            fac5.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf (lbTel6.Text = "21") And ((fac5.Text <> "5") And (fac5.Text <> "")) Then
            fac5.BackColor = Color.LightSkyBlue
            fac5.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf (lbTel6.Text = "31") And (fac5.Text = "5") Then
            lbTel6.Text = "32"
            fac5.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf (lbTel6.Text = "31") And ((fac5.Text <> "5") And (fac5.Text <> "")) Then
            fac5.BackColor = Color.LightSkyBlue
            fac5.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf (lbTel6.Text = "43") And (fac5.Text = "5") Then
            ' "43" follows correct fac3 and fac4 answers of 4 and 8. The "5" here completes the
            ' lbTel6 "41" sequence at "44".
            lbTel6.Text = "44"
            fac5.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf (lbTel6.Text = "43") And ((fac5.Text <> "5") And (fac5.Text <> "")) Then
            fac5.BackColor = Color.LightSkyBlue
            fac5.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf (lbTel6.Text = "53") And (fac5.Text = "5") Then
            lbTel6.Text = "54"
            fac5.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf (lbTel6.Text = "53") And ((fac5.Text <> "5") And (fac5.Text <> "")) Then
            fac5.BackColor = Color.LightSkyBlue
            fac5.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        ElseIf (lbTel6.Text = "63") And (fac5.Text = "5") Then
            ' This is the last branch of the chain, so text typed in any other state leaves the
            ' box and the state labels as they are.
            lbTel6.Text = "64"
            fac5.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True
        ElseIf (lbTel6.Text = "63") And ((fac5.Text <> "5") And (fac5.Text <> "")) Then
            fac5.BackColor = Color.LightSkyBlue
            fac5.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub
End Class
