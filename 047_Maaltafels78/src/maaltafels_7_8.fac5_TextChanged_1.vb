' Checks each entry typed into fac5 against an expected answer chosen by the current text of one
' of three counter labels, lbTel3, lbTel4 or lbTel5. A correct entry moves that counter up by one,
' colours fac5 LemonChiffon and shows goed1a and goedx. A wrong non-empty entry colours fac5
' LightSkyBlue, clears it and shows fout1 and foutx. The counters act as shared state: the value
' one holds decides which answer is expected, and advancing it moves the form to the next step.
Partial Public Class maaltafels_7_8
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on every change to fac5.Text, including keystrokes and the handler's own clearing. Only
    ''' the first matching branch runs. The lbTel3 values are tested first, then lbTel4, then
    ''' lbTel5.
    ''' </summary>
    Private Sub fac5_TextChanged_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles fac5.TextChanged

        ' Each listed counter value has a pair of branches: one for the exact expected text and
        ' one for any other non-empty text. So for one-character answers, every non-empty entry is
        ' decided by the first counter that holds a listed value.
        If lbTel3.Text = "1" And fac5.Text = "2" Then

            ' No lbTel3 branch tests "2". With this counter at "2", later edits skip the lbTel3
            ' pairs and are decided by the lbTel4 or lbTel5 values.
            lbTel3.Text = "2"
            ' The accepted text stays in fac5 with the LemonChiffon colour. Only wrong entries are
            ' cleared.
            fac5.BackColor = Color.LemonChiffon
            ' This handler never hides any indicator. After a wrong try and then a right one, the
            ' fout and goed labels can all be visible together.
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "1" And fac5.Text <> "2" And fac5.Text <> "" Then

            ' The blue colour stays while the box is empty, until a correct entry turns it
            ' LemonChiffon.
            fac5.BackColor = Color.LightSkyBlue
            ' Clearing the text raises TextChanged again inside this call. With empty text, no
            ' branch matches: every wrong branch requires non-empty text, and no expected answer
            ' is empty. So the nested call does nothing, the counter keeps its value, and the same
            ' question can be retried.
            fac5.Text = ""
            ' The counter is not advanced on a wrong answer, so the expected value stays the same.
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "11" And fac5.Text = "5" Then

            ' Counter "11" moves to "12" here. The same pattern of stepping one past the listed
            ' value holds for every correct branch below.
            lbTel3.Text = "12"
            fac5.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "11" And fac5.Text <> "5" And fac5.Text <> "" Then

            fac5.BackColor = Color.LightSkyBlue
            fac5.Text = ""
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "21" And fac5.Text = "2" Then

            lbTel3.Text = "22"
            fac5.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "21" And fac5.Text <> "2" And fac5.Text <> "" Then

            fac5.BackColor = Color.LightSkyBlue
            fac5.Text = ""
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "31" And fac5.Text = "5" Then

            lbTel3.Text = "32"
            fac5.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "31" And fac5.Text <> "5" And fac5.Text <> "" Then

            fac5.BackColor = Color.LightSkyBlue
            fac5.Text = ""
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "43" And fac5.Text = "2" Then

            lbTel3.Text = "44"
            fac5.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "43" And fac5.Text <> "2" And fac5.Text <> "" Then

            fac5.BackColor = Color.LightSkyBlue
            fac5.Text = ""
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "53" And fac5.Text = "5" Then

            lbTel3.Text = "54"
            fac5.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "53" And fac5.Text <> "5" And fac5.Text <> "" Then

            fac5.BackColor = Color.LightSkyBlue
            fac5.Text = ""
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "63" And fac5.Text = "2" Then

            lbTel3.Text = "64"
            fac5.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "63" And fac5.Text <> "2" And fac5.Text <> "" Then

            fac5.BackColor = Color.LightSkyBlue
            fac5.Text = ""
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel3.Text = "73" And fac5.Text = "5" Then

            lbTel3.Text = "74"
            fac5.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel3.Text = "73" And fac5.Text <> "5" And fac5.Text <> "" Then

            fac5.BackColor = Color.LightSkyBlue
            fac5.Text = ""
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "1" And fac5.Text = "5" Then

            lbTel4.Text = "2"
            fac5.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "1" And fac5.Text <> "5" And fac5.Text <> "" Then

            fac5.BackColor = Color.LightSkyBlue
            fac5.Text = ""
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "11" And fac5.Text = "10" Then

            ' A two-character answer arrives in two TextChanged calls. Typing "1" leaves text "1".
            ' That fails this test, and the wrong branch below excludes "1", so the text is kept.
            ' Typing "0" then makes "10", which matches here and sets the counter to "12".
            lbTel4.Text = "12"
            fac5.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "11" And fac5.Text <> "1" And fac5.Text <> "0" And fac5.Text <> "" Then

            ' The excluded "1" and "0" let the first keystroke of "10" survive. Any other
            ' non-empty text, such as "5", "11" or "01", is cleared. A lone "1" or "0" matches
            ' neither branch of this pair, so evaluation continues to the lbTel5 branches.
            fac5.BackColor = Color.LightSkyBlue
            fac5.Text = ""
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "21" And fac5.Text = "5" Then

            lbTel4.Text = "22"
            fac5.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "21" And fac5.Text <> "5" And fac5.Text <> "" Then

            fac5.BackColor = Color.LightSkyBlue
            fac5.Text = ""
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "31" And fac5.Text = "10" Then

            lbTel4.Text = "32"
            fac5.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "31" And fac5.Text <> "1" And fac5.Text <> "0" And fac5.Text <> "" Then

            fac5.BackColor = Color.LightSkyBlue
            fac5.Text = ""
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "43" And fac5.Text = "5" Then

            ' For lbTel4 the expected answer alternates between "5" and "10": "5" at 1, 21, 43 and
            ' 63, and "10" at 11, 31, 53 and 73.
            lbTel4.Text = "44"
            fac5.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "43" And fac5.Text <> "5" And fac5.Text <> "" Then

            fac5.BackColor = Color.LightSkyBlue
            fac5.Text = ""
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "53" And fac5.Text = "10" Then

            lbTel4.Text = "54"
            fac5.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "53" And fac5.Text <> "1" And fac5.Text <> "0" And fac5.Text <> "" Then

            fac5.BackColor = Color.LightSkyBlue
            fac5.Text = ""
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "63" And fac5.Text = "5" Then

            lbTel4.Text = "64"
            fac5.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "63" And fac5.Text <> "5" And fac5.Text <> "" Then

            fac5.BackColor = Color.LightSkyBlue
            fac5.Text = ""
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel4.Text = "73" And fac5.Text = "10" Then

            lbTel4.Text = "74"
            fac5.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel4.Text = "73" And fac5.Text <> "1" And fac5.Text <> "0" And fac5.Text <> "" Then

            fac5.BackColor = Color.LightSkyBlue
            fac5.Text = ""
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel5.Text = "1" And fac5.Text = "5" Then

            ' Reached only after no lbTel3 or lbTel4 branch matched. This happens, for example,
            ' when neither counter holds one of its listed values.
            lbTel5.Text = "2"
            fac5.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "1" And fac5.Text <> "5" And fac5.Text <> "" Then

            fac5.BackColor = Color.LightSkyBlue
            fac5.Text = ""
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel5.Text = "11" And fac5.Text = "5" Then

            lbTel5.Text = "12"
            fac5.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "11" And fac5.Text <> "5" And fac5.Text <> "" Then

            fac5.BackColor = Color.LightSkyBlue
            fac5.Text = ""
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel5.Text = "21" And fac5.Text = "10" Then

            ' From "21" on, lbTel5 expects "10". The same two-keystroke handling applies: an
            ' intermediate "1" or "0" is neither accepted nor cleared here.
            lbTel5.Text = "22"
            fac5.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "21" And fac5.Text <> "1" And fac5.Text <> "0" And fac5.Text <> "" Then

            fac5.BackColor = Color.LightSkyBlue
            fac5.Text = ""
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel5.Text = "31" And fac5.Text = "10" Then

            lbTel5.Text = "32"
            fac5.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "31" And fac5.Text <> "1" And fac5.Text <> "0" And fac5.Text <> "" Then

            fac5.BackColor = Color.LightSkyBlue
            fac5.Text = ""
            fout1.Visible = True
            foutx.Visible = True

        ElseIf lbTel5.Text = "43" And fac5.Text = "10" Then

            ' This is the last listed lbTel5 value. Once the counter reads "44", or any value not
            ' listed for the three counters, edits to fac5 change nothing.
            lbTel5.Text = "44"
            fac5.BackColor = Color.LemonChiffon
            goed1a.Visible = True
            goedx.Visible = True

        ElseIf lbTel5.Text = "43" And fac5.Text <> "1" And fac5.Text <> "0" And fac5.Text <> "" Then

            ' Same wrong-answer handling as above. Clearing fac5 re-enters the handler with empty
            ' text, which matches no branch.
            fac5.BackColor = Color.LightSkyBlue
            fac5.Text = ""
            fout1.Visible = True
            foutx.Visible = True
        End If
    End Sub

End Class
