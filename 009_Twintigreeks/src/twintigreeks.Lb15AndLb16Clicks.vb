' Handles clicks on the lb15 and lb16 labels of the twintigreeks form by comparing the click with
' step counters held as text in lbTel1, lbTel2, lbTel4, lbTel5 and lbTel6. Each handler tests
' these counters in that fixed order and acts only on the first one whose text equals a step at
' which this label is an expected answer. On a match it moves that counter on, writes a value into
' one of the labels ending in "a", and makes goedx visible along with one of goed1a, goed2a or
' goed3a. When no counter matches, fout1a and foutx are made visible and no counter changes. The
' counters are compared as exact strings, so a value such as "03" or " 3" matches no case.
Partial Public Class twintigreeks
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Only the steps listed below count as correct for lb15. For example, with lbTel1 at "37" a
    ''' click sets it to "38" and shows "17" in lb17a. A second click then finds "38" in no lbTel1
    ''' case and falls through to the other counters.
    ''' </summary>
    Private Sub lb15_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb15.Click
        ' lbTel1 is tested first, so when it holds one of its listed steps the later counters are
        ' not examined, even if one of them also matches.
        Select Case lbTel1.Text                    'juist antwoord
            Case "3"                'veldje
                lbTel1.Text = "4"   'geef juiste antwoord
                lb3a.Text = "3"
                ' Only this first lbTel1 step clears lb15's own text. The other lbTel1 matches
                ' leave the clicked label as it is.
                lb15.Text = ""
                goed1a.Visible = True
                goedx.Visible = True
            Case "37"
                lbTel1.Text = "38"
                lb17a.Text = "17"
                goed1a.Visible = True
                goedx.Visible = True
            Case "42"
                lbTel1.Text = "43"
                lb2a.Text = "2"
                goed2a.Visible = True
                goedx.Visible = True
            Case Else
                ' Reached only when lbTel1 holds none of "3", "37" or "42". lbTel2 is next in the
                ' fixed order 1, 2, 4, 5, 6.
                Select Case lbTel2.Text
                    Case "18"               'veldje
                        lbTel2.Text = "19"      'geef juiste antwoord
                        ' The text put into lb18a is "3", not the number in the label's name, so
                        ' an answer label's text and its name need not agree. The same holds for
                        ' lb4a receiving "17" and lb19a receiving "2" below.
                        lb18a.Text = "3"
                        ' As with lbTel1 step 3, this lbTel2 step is the only one in its group
                        ' that clears lb15.
                        lb15.Text = ""
                        goed2a.Visible = True
                        goedx.Visible = True
                    Case "24"
                        lbTel2.Text = "25"
                        lb4a.Text = "17"
                        goed2a.Visible = True
                        goedx.Visible = True
                    Case "59"
                        lbTel2.Text = "60"
                        lb19a.Text = "2"
                        goed1a.Visible = True
                        goedx.Visible = True
                    Case Else
                        ' lbTel4 is checked only once lbTel1 and lbTel2 have both missed. lbTel3
                        ' is not consulted by this handler.
                        Select Case lbTel4.Text
                            Case "3"
                                lbTel4.Text = "4"
                                ' Several steps write different values into the same answer label,
                                ' each overwriting the last. lb3a receives "3" on lbTel1 step 3,
                                ' "15" here, "18" on lbTel5 step 23 and "14" on lbTel6 step 33.
                                lb3a.Text = "15"
                                goed1a.Visible = True
                                goedx.Visible = True
                            Case "11"
                                lbTel4.Text = "12"
                                lb1a.Text = "11"
                                goed1a.Visible = True
                                goedx.Visible = True
                            Case "27"
                                lbTel4.Text = "28"
                                lb7a.Text = "18"
                                goed1a.Visible = True
                                goedx.Visible = True
                            Case Else
                                Select Case lbTel5.Text
                                    Case "7"
                                        lbTel5.Text = "8"
                                        lb7a.Text = "15"
                                        goed1a.Visible = True
                                        goedx.Visible = True
                                    Case "19"
                                        ' This step moves lbTel5 from 19 straight to 21, so step
                                        ' 20 is passed over when lbTel5 advances through this
                                        ' case. It also lights goed3a rather than goed1a.
                                        lbTel5.Text = "21"
                                        lb9a.Text = "11"
                                        goed3a.Visible = True
                                        goedx.Visible = True
                                    Case "23"
                                        lbTel5.Text = "24"
                                        lb3a.Text = "18"
                                        goed1a.Visible = True
                                        goedx.Visible = True
                                    Case Else
                                        Select Case lbTel6.Text
                                            Case "5"
                                                lbTel6.Text = "6"
                                                lb5a.Text = "16"
                                                goed1a.Visible = True
                                                goedx.Visible = True
                                            ' lbTel6 steps 5 and 15 both put "16" into lb5a, so
                                            ' the label reads the same after either one.
                                            Case "15"
                                                lbTel6.Text = "16"
                                                lb5a.Text = "16"
                                                goed1a.Visible = True
                                                goedx.Visible = True
                                            Case "27"
                                                lbTel6.Text = "28"
                                                lb7a.Text = "14"
                                                goed1a.Visible = True
                                                goedx.Visible = True
                                            Case "33"
                                                lbTel6.Text = "34"
                                                lb3a.Text = "14"
                                                goed1a.Visible = True
                                                goedx.Visible = True
                                            Case Else
                                                ' Reached only when all five counters miss. The
                                                ' error labels are made visible but never hidden in
                                                ' these handlers, and no counter changes, so a later
                                                ' click on the right label can still match the same
                                                ' step.
                                                fout1a.Visible = True      'overal fout
                                                foutx.Visible = True

                                        End Select
                                End Select
                        End Select
                End Select
        End Select

    End Sub

    ''' <summary>
    ''' Uses the same first-match order over lbTel1, lbTel2, lbTel4, lbTel5 and lbTel6 as the lb15
    ''' handler, but with its own list of steps. For example, with lbTel1 at "23" a click sets it to
    ''' "24" and shows "3" in lb3a.
    ''' </summary>
    Private Sub lb16_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb16.Click
        Select Case lbTel1.Text                    'juist antwoord
            Case "6"                'veldje
                lbTel1.Text = "7"   'geef juiste antwoord
                lb6a.Text = "6"
                ' Only the lbTel1 step 6 and lbTel2 step 15 matches clear lb16's own text.
                lb16.Text = ""
                goed2a.Visible = True
                goedx.Visible = True
            Case "23"
                lbTel1.Text = "24"
                lb3a.Text = "3"
                goed1a.Visible = True
                goedx.Visible = True
            Case "54"
                lbTel1.Text = "55"
                lb14a.Text = "14"
                goed2a.Visible = True
                goedx.Visible = True
            Case Else
                Select Case lbTel2.Text
                    Case "15"               'veldje
                        lbTel2.Text = "16"      'geef juiste antwoord
                        lb15a.Text = "6"
                        lb16.Text = ""
                        goed1a.Visible = True
                        goedx.Visible = True

                    Case "38"
                        lbTel2.Text = "39"
                        lb18a.Text = "3"
                        goed2a.Visible = True
                        goedx.Visible = True
                    Case "47"
                        lbTel2.Text = "48"
                        lb7a.Text = "14"
                        goed1a.Visible = True
                        goedx.Visible = True
                    Case Else
                        ' For lbTel4 this handler answers every even step from 2 to 28 except 10
                        ' and 20, writing "<" into lb2a, lb4a, lb6a or lb8a in turn. Step 12
                        ' returns to lb2a, so the four labels repeat every ten steps.
                        Select Case lbTel4.Text
                            Case "2"
                                lbTel4.Text = "3"
                                ' Each of these steps moves lbTel4 forward by one, to an odd value
                                ' that no lbTel4 case lists. An immediate second click on lb16
                                ' therefore cannot match lbTel4 again.
                                lb2a.Text = "<"
                                goed2a.Visible = True
                                goedx.Visible = True
                            Case "4"
                                lbTel4.Text = "5"
                                lb4a.Text = "<"
                                goed2a.Visible = True
                                goedx.Visible = True
                            Case "6"
                                lbTel4.Text = "7"
                                lb6a.Text = "<"
                                goed2a.Visible = True
                                goedx.Visible = True
                            Case "8"
                                lbTel4.Text = "9"
                                lb8a.Text = "<"
                                goed2a.Visible = True
                                goedx.Visible = True
                            Case "12"
                                lbTel4.Text = "13"
                                lb2a.Text = "<"
                                goed2a.Visible = True
                                goedx.Visible = True
                            Case "14"
                                lbTel4.Text = "15"
                                lb4a.Text = "<"
                                goed2a.Visible = True
                                goedx.Visible = True
                            Case "16"
                                lbTel4.Text = "17"
                                lb6a.Text = "<"
                                goed2a.Visible = True
                                goedx.Visible = True
                            Case "18"
                                lbTel4.Text = "19"
                                lb8a.Text = "<"
                                goed2a.Visible = True
                                goedx.Visible = True
                            Case "22"
                                lbTel4.Text = "23"
                                lb2a.Text = "<"
                                goed2a.Visible = True
                                goedx.Visible = True
                            Case "24"
                                lbTel4.Text = "25"
                                lb4a.Text = "<"
                                goed2a.Visible = True
                                goedx.Visible = True
                            Case "26"
                                lbTel4.Text = "27"
                                lb6a.Text = "<"
                                goed2a.Visible = True
                                goedx.Visible = True
                            Case "28"
                                lbTel4.Text = "29"
                                lb8a.Text = "<"
                                goed2a.Visible = True
                                goedx.Visible = True
                            Case Else
                                ' lbTel5 mirrors the lbTel4 list step for step, with the same even
                                ' steps and the same four answer labels, but it writes ">" instead
                                ' of "<".
                                Select Case lbTel5.Text
                                    Case "2"
                                        lbTel5.Text = "3"
                                        ' Because lbTel4 is tested first, this ">" is written only
                                        ' when lbTel4 holds none of its listed steps. If both
                                        ' counters sit on "2", the lbTel4 case wins and lb2a gets
                                        ' "<".
                                        lb2a.Text = ">"
                                        goed2a.Visible = True
                                        goedx.Visible = True
                                    Case "4"
                                        lbTel5.Text = "5"
                                        lb4a.Text = ">"
                                        goed2a.Visible = True
                                        goedx.Visible = True
                                    Case "6"
                                        lbTel5.Text = "7"
                                        lb6a.Text = ">"
                                        goed2a.Visible = True
                                        goedx.Visible = True
                                    Case "8"
                                        lbTel5.Text = "9"
                                        lb8a.Text = ">"
                                        goed2a.Visible = True
                                        goedx.Visible = True
                                    Case "12"
                                        lbTel5.Text = "13"
                                        lb2a.Text = ">"
                                        goed2a.Visible = True
                                        goedx.Visible = True
                                    Case "14"
                                        lbTel5.Text = "15"
                                        lb4a.Text = ">"
                                        goed2a.Visible = True
                                        goedx.Visible = True
                                    Case "16"
                                        lbTel5.Text = "17"
                                        lb6a.Text = ">"
                                        goed2a.Visible = True
                                        goedx.Visible = True
                                    Case "18"
                                        lbTel5.Text = "19"
                                        lb8a.Text = ">"
                                        goed2a.Visible = True
                                        goedx.Visible = True
                                    Case "22"
                                        lbTel5.Text = "23"
                                        lb2a.Text = ">"
                                        goed2a.Visible = True
                                        goedx.Visible = True
                                    Case "24"
                                        lbTel5.Text = "25"
                                        lb4a.Text = ">"
                                        goed2a.Visible = True
                                        goedx.Visible = True
                                    Case "26"
                                        lbTel5.Text = "27"
                                        lb6a.Text = ">"
                                        goed2a.Visible = True
                                        goedx.Visible = True
                                    Case "28"
                                        lbTel5.Text = "29"
                                        lb8a.Text = ">"
                                        goed2a.Visible = True
                                        goedx.Visible = True
                                    Case Else
                                        ' lbTel6 is the last counter tried. Its four steps fill
                                        ' lb1a or lb9a with "13" or "12".
                                        Select Case lbTel6.Text
                                            Case "1"
                                                lbTel6.Text = "2"
                                                lb1a.Text = "13"
                                                goed1a.Visible = True
                                                goedx.Visible = True
                                            Case "19"
                                                ' Steps 19 and 29 advance lbTel6 by two and light
                                                ' goed3a, while steps 1 and 31 advance it by one and
                                                ' light goed1a.
                                                lbTel6.Text = "21"
                                                lb9a.Text = "13"
                                                goed3a.Visible = True
                                                goedx.Visible = True
                                            Case "29"
                                                ' After this step lbTel6 reads "31", which is itself
                                                ' a listed step. An immediate second click on lb16
                                                ' can then match again, setting lbTel6 to "32" and
                                                ' lb1a to "12", provided no earlier counter matches
                                                ' first.
                                                lbTel6.Text = "31"
                                                lb9a.Text = "12"
                                                goed3a.Visible = True
                                                goedx.Visible = True
                                            Case "31"
                                                lbTel6.Text = "32"
                                                lb1a.Text = "12"
                                                goed1a.Visible = True
                                                goedx.Visible = True
                                            Case Else
                                                ' As in the lb15 handler, a miss on all five
                                                ' counters only shows the error labels, and every
                                                ' counter keeps its value.
                                                fout1a.Visible = True      'overal fout
                                                foutx.Visible = True
                                        End Select
                                End Select
                        End Select
                End Select
        End Select
    End Sub
End Class
