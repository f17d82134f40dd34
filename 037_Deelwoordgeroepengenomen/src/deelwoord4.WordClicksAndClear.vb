' Handles the clicks on a Windows Forms word exercise that is driven by label texts used as
' counters. lbTel1 holds the current step: "1" to "10" in the first round, then "11-" and "12" to
' "20" in the second. Each word label lbN reacts only when the step matches its own position. Its
' "a" partner label (lbNa) records a correct pick and moves lbTel1 one step on, while a click on
' lbN itself shows fout feedback and a two-part question in raad4a/raad4b without advancing. The
' stam, ge and pv controls and the clear button switch Timer80 on, and the clear button empties
' one input chosen by lbTel4, lbTel2 or lbTel3.
Partial Public Class deelwoord4
    Inherits System.Windows.Forms.Form

#Region "ROOD"

    ''' <summary>
    ''' Click on word label 1 gives wrong-choice feedback for step 1 or step 11: it tints lb1, shows
    ''' fout0 and foutx and fills the question. It never changes lbTel1, so the learner stays on the
    ''' same step and can still pick lb1a.
    ''' </summary>
    Private Sub lb1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb1.Click 'stamtijd laatste klank
        ' The step test is an exact string comparison. In the second round this label reacts only
        ' to the literal "11-", so a counter reading "11" matches neither branch and the click
        ' does nothing.
        If lbTel1.Text = "1" Then
            lb1.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            ' raad4a and raad4b are the two halves of one question sentence; each step writes its
            ' own pair, replacing whatever an earlier wrong click left there.
            raad4a.Text = "Heeft je neef"
            raad4b.Text = "gezien ?"
            foutx.Visible = True

        ElseIf lbTel1.Text = "11-" Then
            lb1.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Hebben we"
            raad4b.Text = "gezongen ?"
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Same pattern for position 2: it answers step "2" in round one and "12" in round two, and
    ''' does nothing at any other step. For example, with lbTel1 at "5" this click changes nothing.
    ''' </summary>
    Private Sub lb2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb2.Click 'stamtijd laatste klank
        If lbTel1.Text = "2" Then
            lb2.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Is mijn nichtje"
            raad4b.Text = "gevallen ?"
            foutx.Visible = True
        ElseIf lbTel1.Text = "12" Then
            lb2.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Werd de fietser"
            raad4b.Text = "gegrepen ?"
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Position 3 reacts to "3" or "13" and, like its siblings, leaves lbTel1 untouched, so
    ''' repeated wrong clicks only rewrite the same question.
    ''' </summary>
    Private Sub lb3_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb3.Click 'stamtijd laatste klank
        If lbTel1.Text = "3" Then
            lb3.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Heeft die"
            raad4b.Text = "geroepen ?"
            foutx.Visible = True

        ElseIf lbTel1.Text = "13" Then
            lb3.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Hebben de jongens"
            raad4b.Text = "gefloten ?"
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Position 4 reacts to "4" or "14".
    ''' </summary>
    Private Sub lb4_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb4.Click 'stamtijd laatste klank
        If lbTel1.Text = "4" Then
            lb4.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Hebben de kinderen"
            raad4b.Text = "gelopen ?"
            foutx.Visible = True

        ElseIf lbTel1.Text = "14" Then
            lb4.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Hebben die supporters"
            raad4b.Text = "gevochten ?"
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Position 5 reacts to "5" or "15".
    ''' </summary>
    Private Sub lb5_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb5.Click 'stamtijd laatste klank
        If lbTel1.Text = "5" Then
            lb5.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Heeft Koen"
            raad4b.Text = "gelezen ?"
            foutx.Visible = True

        ElseIf lbTel1.Text = "15" Then
            lb5.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Hebben wij"
            raad4b.Text = "gezwommen ?"
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Position 6 reacts to "6" or "16".
    ''' </summary>
    Private Sub lb6_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb6.Click 'stamtijd laatste klank
        If lbTel1.Text = "6" Then
            lb6.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Heb ik"
            raad4b.Text = "gebraden ?"
            foutx.Visible = True

        ElseIf lbTel1.Text = "16" Then
            lb6.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Is die man"
            raad4b.Text = "getroffen ?"
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Position 7 reacts to "7" or "17".
    ''' </summary>
    Private Sub lb7_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb7.Click 'stamtijd laatste klank
        If lbTel1.Text = "7" Then
            lb7.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Heb ik"
            raad4b.Text = "gebakken ?"
            foutx.Visible = True

        ElseIf lbTel1.Text = "17" Then
            lb7.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Heb je"
            raad4b.Text = "gekozen ?"
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Position 8 reacts to "8" or "18".
    ''' </summary>
    Private Sub lb8_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb8.Click 'stamtijd laatste klank
        If lbTel1.Text = "8" Then
            lb8.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Hebben jullie"
            raad4b.Text = "gelachen ?"
            foutx.Visible = True

        ElseIf lbTel1.Text = "18" Then
            lb8.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Heeft Sandra"
            raad4b.Text = "begrepen ?"
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Position 9 reacts to "9" or "19".
    ''' </summary>
    Private Sub lb9_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb9.Click 'stamtijd laatste klank
        If lbTel1.Text = "9" Then
            lb9.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Heeft mijn oom"
            raad4b.Text = "gedragen ?"
            foutx.Visible = True
        ElseIf lbTel1.Text = "19" Then
            lb9.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Zijn de kleuters"
            raad4b.Text = "vertrokken ?"
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Position 10 reacts to "10" or "20", the last step of each round.
    ''' </summary>
    Private Sub lb10_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb10.Click 'stamtijd laatste klank
        If lbTel1.Text = "10" Then
            lb10.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Heeft die"
            raad4b.Text = "gevaren ?"
            foutx.Visible = True
        ElseIf lbTel1.Text = "20" Then
            lb10.BackColor = Color.LightSkyBlue
            fout0.Visible = True
            raad4a.Text = "Is mijn oma"
            raad4b.Text = "overleden ?"
            foutx.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Correct pick for position 1. It advances lbTel1 to the next step, so from then on only the
    ''' position 2 handlers respond. For example, "1" becomes "2", and "11-" becomes "12".
    ''' </summary>
    Private Sub lb1a_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Lb1a.Click '"wordt"   
        If lbTel1.Text = "1" Then
            ' Writing the next step here is what hands control to lb2 and lb2a; without it every
            ' later click would be ignored.
            lbTel1.Text = "2"
            ' LemonChiffon replaces the LightSkyBlue that a wrong click on lb1 may have set,
            ' marking the position as done.
            lb1.BackColor = Color.LemonChiffon
            lb1a.ForeColor = Color.Red
            ' Odd positions show goed1 and even positions show goed2, so the two markers alternate
            ' from step to step.
            goed1.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "11-" Then
            ' After this assignment the second round continues with the plain numeric strings "12"
            ' to "20".
            lbTel1.Text = "12"
            lb1.BackColor = Color.LemonChiffon
            lb1a.ForeColor = Color.Red
            goed1.Visible = True
            goedx.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Correct pick for position 2: "2" becomes "3", and "12" becomes "13". The goed2 marker is
    ''' shown.
    ''' </summary>
    Private Sub lb2a_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Lb2a.Click '"wordt"   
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
    ''' Correct pick for position 3: "3" becomes "4", and "13" becomes "14".
    ''' </summary>
    Private Sub lb3a_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Lb3a.Click '"wordt"   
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
    ''' Correct pick for position 4: "4" becomes "5", and "14" becomes "15".
    ''' </summary>
    Private Sub lb4a_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Lb4a.Click '"wordt"   
        If lbTel1.Text = "4" Then
            lbTel1.Text = "5"
            lb4.BackColor = Color.LemonChiffon
            lb4a.ForeColor = Color.Red
            goed2.Visible = True
            goedx.Visible = True
        ElseIf lbTel1.Text = "14" Then
            lbTel1.Text = "15"
            ' Here the colour assignments come in the opposite order to the other branches; the
            ' two properties are independent, so the result is the same.
            lb4a.ForeColor = Color.Red
            lb4.BackColor = Color.LemonChiffon
            goed2.Visible = True
            goedx.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Correct pick for position 5: "5" becomes "6", and "15" becomes "16".
    ''' </summary>
    Private Sub lb5a_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Lb5a.Click '"wordt"   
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
    ''' Correct pick for position 6: "6" becomes "7", and "16" becomes "17".
    ''' </summary>
    Private Sub lb6a_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Lb6a.Click '"wordt"   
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
    ''' Correct pick for position 7: "7" becomes "8", and "17" becomes "18".
    ''' </summary>
    Private Sub lb7a_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Lb7a.Click '"wordt"   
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
    ''' Correct pick for position 8: "8" becomes "9", and "18" becomes "19".
    ''' </summary>
    Private Sub lb8a_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Lb8a.Click '"wordt"   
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
    ''' Correct pick for position 9: "9" becomes "10", and "19" becomes "20".
    ''' </summary>
    Private Sub lb9a_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Lb9a.Click '"wordt"   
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
    ''' Correct pick for the last position ends a round. "10" becomes "11", and "20" becomes "21".
    ''' None of the word handlers in this class match "11" or "21", so after this click every lbN
    ''' and lbNa click is ignored until lbTel1 is set to another value.
    ''' </summary>
    Private Sub lb10a_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Lb10a.Click '"wordt"   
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
    ''' Clicking any of stam1a, stam2a, ge2 or pv1a only sets Timer80.Enabled; whatever its Tick
    ''' handler does starts from there, and a click while the timer is already enabled changes
    ''' nothing.
    ''' </summary>
    Private Sub stam1a_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles stam1a.Click 'stam1
        Timer80.Enabled = True
    End Sub

    Private Sub stam2a_Click(ByVal sender As Object, ByVal e As EventArgs) Handles stam2a.Click 'stam2
        Timer80.Enabled = True
    End Sub

    Private Sub ge2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ge2.Click 'ge2
        Timer80.Enabled = True
    End Sub
    Private Sub pv1a_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Pv1a.Click 'd/t
        Timer80.Enabled = True
    End Sub

    ''' <summary>
    ''' Clears exactly one input per click, chosen by the first condition that matches in a long
    ''' ElseIf chain. The lbTel4 steps are tested first; only if none matches are lbTel2 and lbTel3
    ''' consulted. If nothing matches, no text is cleared.
    ''' </summary>
    Private Sub btWissen_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btWissen.Click
        ' The timer is enabled before the chain, so it is switched on even when no branch clears
        ' anything.
        Timer80.Enabled = True

        ' lbTel4 uses the same step values as lbTel1, and position N clears tbN. For example,
        ' lbTel4 = "4" empties tb4.
        If lbTel4.Text = "1" Then
            tb1.Text = ""
        ElseIf lbTel4.Text = "2" Then
            tb2.Text = ""
        ElseIf lbTel4.Text = "3" Then
            tb3.Text = ""
        ElseIf lbTel4.Text = "4" Then
            tb4.Text = ""
        ElseIf lbTel4.Text = "5" Then
            tb5.Text = ""
        ElseIf lbTel4.Text = "6" Then
            tb6.Text = ""
        ElseIf lbTel4.Text = "7" Then
            tb7.Text = ""
        ElseIf lbTel4.Text = "8" Then
            tb8.Text = ""
        ElseIf lbTel4.Text = "9" Then
            tb9.Text = ""
        ElseIf lbTel4.Text = "10" Then
            tb10.Text = ""

            '//////////////
        ElseIf lbTel4.Text = "11-" Then
            ' Second-round values map onto the same ten boxes: "11-" clears tb1, and "12" to "20"
            ' clear tb2 to tb10.
            tb1.Text = ""
        ElseIf lbTel4.Text = "12" Then
            tb2.Text = ""
        ElseIf lbTel4.Text = "13" Then
            tb3.Text = ""
        ElseIf lbTel4.Text = "14" Then
            tb4.Text = ""
        ElseIf lbTel4.Text = "15" Then
            tb5.Text = ""
        ElseIf lbTel4.Text = "16" Then
            tb6.Text = ""
        ElseIf lbTel4.Text = "17" Then
            tb7.Text = ""
        ElseIf lbTel4.Text = "18" Then
            tb8.Text = ""
        ElseIf lbTel4.Text = "19" Then
            tb9.Text = ""
        ElseIf lbTel4.Text = "20" Then
            tb10.Text = ""

            '//////////////////////
        ElseIf lbTel2.Text = "1" Or lbTel3.Text = "1" Then
            ' From here on, either counter selects the control through the last digit of its
            ' value: 1 clears stam1a, 2 clears ge2, 3 clears stam2a and 4 clears pv1a. For
            ' example, lbTel2 = "23" clears stam2a. The plain Or evaluates both sides, which is
            ' harmless for these string comparisons.
            stam1a.Text = ""
        ElseIf lbTel2.Text = "2" Or lbTel3.Text = "2" Then
            ge2.Text = ""
        ElseIf lbTel2.Text = "3" Or lbTel3.Text = "3" Then
            stam2a.Text = ""
        ElseIf lbTel2.Text = "4" Or lbTel3.Text = "4" Then
            pv1a.Text = ""

        ElseIf lbTel2.Text = "11" Or lbTel3.Text = "11" Then
            stam1a.Text = ""
        ElseIf lbTel2.Text = "12" Or lbTel3.Text = "12" Then
            ge2.Text = ""
        ElseIf lbTel2.Text = "13" Or lbTel3.Text = "13" Then
            stam2a.Text = ""
        ElseIf lbTel2.Text = "14" Or lbTel3.Text = "14" Then
            pv1a.Text = ""

        ElseIf lbTel2.Text = "21" Or lbTel3.Text = "21" Then
            stam1a.Text = ""
        ElseIf lbTel2.Text = "22" Or lbTel3.Text = "22" Then
            ge2.Text = ""
        ElseIf lbTel2.Text = "23" Or lbTel3.Text = "23" Then
            stam2a.Text = ""
        ElseIf lbTel2.Text = "24" Or lbTel3.Text = "24" Then
            pv1a.Text = ""

        ElseIf lbTel2.Text = "31" Or lbTel3.Text = "31" Then
            stam1a.Text = ""
        ElseIf lbTel2.Text = "32" Or lbTel3.Text = "32" Then
            ge2.Text = ""
        ElseIf lbTel2.Text = "33" Or lbTel3.Text = "33" Then
            stam2a.Text = ""
        ElseIf lbTel2.Text = "34" Or lbTel3.Text = "34" Then
            pv1a.Text = ""

        ElseIf lbTel2.Text = "41" Or lbTel3.Text = "41" Then
            stam1a.Text = ""
        ElseIf lbTel2.Text = "42" Or lbTel3.Text = "42" Then
            ge2.Text = ""
        ElseIf lbTel2.Text = "43" Or lbTel3.Text = "43" Then
            stam2a.Text = ""
        ElseIf lbTel2.Text = "44" Or lbTel3.Text = "44" Then
            pv1a.Text = ""

        ElseIf lbTel2.Text = "51" Or lbTel3.Text = "51" Then
            stam1a.Text = ""
        ElseIf lbTel2.Text = "52" Or lbTel3.Text = "52" Then
            ge2.Text = ""
        ElseIf lbTel2.Text = "53" Or lbTel3.Text = "53" Then
            stam2a.Text = ""
        ElseIf lbTel2.Text = "54" Or lbTel3.Text = "54" Then
            pv1a.Text = ""

        ElseIf lbTel2.Text = "61" Or lbTel3.Text = "61" Then
            stam1a.Text = ""
        ElseIf lbTel2.Text = "62" Or lbTel3.Text = "62" Then
            ge2.Text = ""
        ElseIf lbTel2.Text = "63" Or lbTel3.Text = "63" Then
            stam2a.Text = ""
        ElseIf lbTel2.Text = "64" Or lbTel3.Text = "64" Then
            pv1a.Text = ""

        ElseIf lbTel2.Text = "71" Or lbTel3.Text = "71" Then
            ' From the 70s on, lbTel3 follows a shifted mapping: lbTel3 x2 clears stam2a and x3
            ' clears pv1a, and ge2 is cleared only through lbTel2 x2. For example, lbTel3 = "72"
            ' empties stam2a, not ge2.
            stam1a.Text = ""
        ElseIf (lbTel2.Text = "72") Then
            ge2.Text = ""
        ElseIf (lbTel2.Text = "73" Or lbTel3.Text = "72") Then
            stam2a.Text = ""
        ElseIf (lbTel2.Text = "74" Or lbTel3.Text = "73") Then
            pv1a.Text = ""

        ElseIf lbTel2.Text = "81" Or lbTel3.Text = "81" Then
            stam1a.Text = ""
        ElseIf (lbTel2.Text = "82") Then
            ge2.Text = ""
        ElseIf (lbTel2.Text = "83" Or lbTel3.Text = "82") Then
            stam2a.Text = ""
        ElseIf (lbTel2.Text = "84" Or lbTel3.Text = "83") Then
            pv1a.Text = ""

        ElseIf lbTel2.Text = "91" Or lbTel3.Text = "91" Then
            stam1a.Text = ""
        ElseIf (lbTel2.Text = "92") Then
            ge2.Text = ""
        ElseIf (lbTel2.Text = "93" Or lbTel3.Text = "92") Then
            stam2a.Text = ""
        ElseIf (lbTel2.Text = "94" Or lbTel3.Text = "93") Then
            pv1a.Text = ""

        ElseIf lbTel2.Text = "" Or lbTel3.Text = "101" Then
            ' An empty lbTel2 is caught here and clears stam1a, so the next two branches are
            ' reached only when lbTel3 reads "102" (clearing stam2a) or "103" (clearing pv1a).
            stam1a.Text = ""
        ElseIf lbTel2.Text = "" Or lbTel3.Text = "102" Then
            stam2a.Text = ""
        ElseIf lbTel2.Text = "" Or lbTel3.Text = "103" Then
            pv1a.Text = ""

        End If
    End Sub
#End Region

#Region "MENU"

    'GELE MENU
    Private Sub mnAuteur_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MnAuteur.Click
        ' The author info opens only while naampanel or Panel1 is visible. It shows the close
        ' button together with infopanel and auteurspanel.
        If naampanel.Visible = True Then
            btSluiten.Visible = True
            infopanel.Visible = True
            auteurspanel.Visible = True
        ElseIf Panel1.Visible = True Then
            ' Panel1 is tested only when naampanel is hidden, and it shows the same three
            ' controls. If neither panel is visible, the menu click does nothing.
            btSluiten.Visible = True
            infopanel.Visible = True
            auteurspanel.Visible = True
        End If
    End Sub

#End Region

End Class
