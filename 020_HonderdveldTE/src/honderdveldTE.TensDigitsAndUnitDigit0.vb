' Checks a child's digit clicks against the question number held in lbTel1, lbTel3 or lbTel4 and
' shows whether each digit is right. The tens buttons 1 to 9 compare these labels against fixed
' lists: a match writes the digit into Som1 and shows goed1, and no match shows fout1 and foutx.
' Some lbTel1 questions complete a number in one click, writing it into the square label named
' after it, spelling it in Getal1 to Getal3 and showing goedx. The units button 0 completes round
' numbers through Som2 and goed2. All handlers share only these form controls, no handler here
' ever hides a mark again, and Klik0 alone rewrites a question label, which changes how later
' clicks on KlikT2 and Klik0 answer.
Imports System.Data.SqlServerCe
Partial Public Class honderdveldTE
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' No question accepts 0 as a tens digit, so this button always shows the wrong marks. Unlike
    ''' the other tens buttons, it requests no sound. Som1 keeps whatever it held.
    ''' </summary>
    Private Sub KlikT0_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KlikT0.Click
        ' Both marks are set without testing any label, and nothing in this file hides goed1 or
        ' goedx, so a tens digit marked right by an earlier click keeps its goed1 showing next to
        ' the new fout1.
        fout1.Visible = True
        foutx.Visible = True

    End Sub 'KlikT0_Click_1

    ''' <summary>
    ''' Tens digit 1 is right for lbTel1 question 35, lbTel3 question 31 and lbTel4 question 17.
    ''' None of these completes a number, so only Som1 and goed1 change.
    ''' </summary>
    Private Sub KlikT1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KlikT1.Click
        ' Each chain stops at the first match, and lbTel1 is tested before lbTel3 and lbTel4. So
        ' when lbTel1 holds one of its listed numbers, the later labels are never consulted, even
        ' if they hold a number listed for another digit.
        If lbTel1.Text = "35" Then
            ' Som1 gets the digit as text, "1", and all three matching branches write the same
            ' digit and show the same mark, so they differ only in which question label triggered
            ' them.
            Som1.Text = "1"
            goed1.Visible = True

        Else
            ' Reached only when lbTel1 is not "35". lbTel1 is compared with "35" and nothing else
            ' here, so an lbTel3 of "31" counts even while lbTel1 holds some other question
            ' number.
            If lbTel3.Text = "31" Then
                Som1.Text = "1"
                goed1.Visible = True

            Else
                ' lbTel4 question 17 counts only when neither of the two tests above matched. Had
                ' one of them matched, the result would have been the same marks, so the order
                ' matters only for which label is read.
                If lbTel4.Text = "17" Then
                    Som1.Text = "1"
                    goed1.Visible = True

                Else
                    ' Reached only when no label holds a question listed for tens digit 1.
                    fout1.Visible = True
                    ' foutx is paired with fout1 on every wrong tens answer in this file, while
                    ' goedx appears only when a number is completed, so after a mix of clicks
                    ' foutx and goedx can both be visible.
                    foutx.Visible = True

                End If
            End If
        End If
        ' This runs after the whole check, whichever branch was taken. The same goed4.wav is
        ' requested after a right or a wrong mark. Nothing is requested while aan is hidden.
        If aan.Visible = True Then
            ' The marks are all set before this request, so they do not depend on the sound. aan
            ' is read at the moment of the click, so showing or hiding it takes effect on the very
            ' next click.
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed4.wav"
        End If

    End Sub 'KlikT1_Click_1

    ''' <summary>
    ''' Handles tens digit 2. The lbTel1 questions 11, 12, 13 and 21 complete a number with this
    ''' single click: the square is filled and the number is spelled out. Every other match only
    ''' marks the tens digit.
    ''' </summary>
    Private Sub KlikT2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KlikT2.Click
        ' Question 11 completes 25, written into lb125 and spelled "vijf en twintig". goedx marks
        ' the whole number right.
        If lbTel1.Text = "11" Then
            ' Only Som1 and goed1 are set for the digits. Som2 and goed2 stay as they were, even
            ' though this single click completes the whole number.
            Som1.Text = "2"
            goed1.Visible = True
            ' Getal1 takes the units word, Getal2 "en" and Getal3 the tens word, the order in
            ' which Dutch says a number. Klik0 relies on this split when it empties Getal1 and
            ' Getal2 for a round number.
            Getal1.Text = "vijf"
            Getal2.Text = "en"
            Getal3.Text = "twintig"
            ' The square label is named after the number it holds, lb1 followed by 25. Nothing in
            ' this file clears a square label, so once filled it stays filled.
            lb125.Text = "25"
            goedx.Visible = True
        Else
            ' Question 12 completes 29: negen in Getal1, twintig in Getal3, and the square lb129.
            If lbTel1.Text = "12" Then
                Som1.Text = "2"
                goed1.Visible = True
                Getal1.Text = "negen"
                Getal2.Text = "en"
                Getal3.Text = "twintig"
                lb129.Text = "29"
                goedx.Visible = True
            Else
                ' Question 13 completes 23, written into lb123 with the words drie en twintig.
                If lbTel1.Text = "13" Then
                    Som1.Text = "2"
                    goed1.Visible = True
                    Getal1.Text = "drie"
                    Getal2.Text = "en"
                    Getal3.Text = "twintig"
                    lb123.Text = "23"
                    goedx.Visible = True
                Else
                    ' Question 21 completes 27 in lb127 with zeven en twintig, the last lbTel1
                    ' question that fills a square in this handler.
                    If lbTel1.Text = "21" Then
                        Som1.Text = "2"
                        goed1.Visible = True
                        Getal1.Text = "zeven"
                        Getal2.Text = "en"
                        Getal3.Text = "twintig"
                        lb127.Text = "27"
                        goedx.Visible = True
                    Else
                        ' From here on no number is filled in. Any completion has to come from a
                        ' units click.
                        If lbTel1.Text = "31" Then
                            ' Unlike questions 11, 12, 13 and 21, this match leaves Getal1 to
                            ' Getal3 untouched, so the words of whatever number was last completed
                            ' stay on screen.
                            Som1.Text = "2"
                            goed1.Visible = True

                        Else
                            ' lbTel3 is read only after lbTel1 has matched none of its five
                            ' questions for digit 2.
                            If lbTel3.Text = "4" Then
                                Som1.Text = "2"
                                goed1.Visible = True

                            Else
                                ' The comparisons are on exact text, so a label holding "09" or "
                                ' 9" instead of "9" does not match here and falls through to the
                                ' wrong mark.
                                If lbTel3.Text = "9" Then
                                    Som1.Text = "2"
                                    goed1.Visible = True

                                Else
                                    If lbTel3.Text = "29" Then
                                        Som1.Text = "2"
                                        goed1.Visible = True

                                    Else

                                        ' lbTel3 questions 4, 9, 29, 32, 38 and 40 take tens digit
                                        ' 2. Only 40 among them is completed by Klik0.
                                        If lbTel3.Text = "32" Then
                                            Som1.Text = "2"
                                            goed1.Visible = True

                                        Else

                                            If lbTel3.Text = "38" Then
                                                Som1.Text = "2"
                                                goed1.Visible = True

                                            Else

                                                ' lbTel3 question 40 needs 2 here and 0 in Klik0,
                                                ' together making 20.
                                                If lbTel3.Text = "40" Then
                                                    Som1.Text = "2"
                                                    goed1.Visible = True

                                                Else

                                                    ' lbTel4 questions 1 to 8 and 18 take tens digit 2.
                                                    ' Each of these branches sets the same marks, so
                                                    ' their order changes nothing in the result.
                                                    If lbTel4.Text = "1" Then
                                                        Som1.Text = "2"
                                                        goed1.Visible = True

                                                    Else

                                                        If lbTel4.Text = "2" Then
                                                            Som1.Text = "2"
                                                            goed1.Visible = True

                                                        Else

                                                            If lbTel4.Text = "3" Then
                                                                Som1.Text = "2"
                                                                goed1.Visible = True

                                                            Else

                                                                If lbTel4.Text = "4" Then
                                                                    Som1.Text = "2"
                                                                    goed1.Visible = True

                                                                Else

                                                                    If lbTel4.Text = "5" Then
                                                                        Som1.Text = "2"
                                                                        goed1.Visible = True

                                                                    Else

                                                                        If lbTel4.Text = "6" Then
                                                                            Som1.Text = "2"
                                                                            goed1.Visible = True

                                                                        Else

                                                                            If lbTel4.Text = "7" Then
                                                                                Som1.Text = "2"
                                                                                goed1.Visible = True

                                                                            Else

                                                                                If lbTel4.Text = "8" Then
                                                                                    Som1.Text = "2"
                                                                                    goed1.Visible = True

                                                                                Else

                                                                                    If lbTel4.Text = "18" Then
                                                                                        Som1.Text = "2"
                                                                                        goed1.Visible = True

                                                                                    Else
                                                                                        ' Reached only after all seventeen listed questions
                                                                                        ' fail to match. fout1 and foutx are shown, and Som1
                                                                                        ' is untouched.
                                                                                        fout1.Visible = True
                                                                                        foutx.Visible = True

                                                                                    End If
                                                                                End If
                                                                            End If
                                                                        End If
                                                                    End If
                                                                End If
                                                            End If
                                                        End If
                                                    End If
                                                End If
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            End If
        End If
        ' The sound request follows the chain here just as in the other tens handlers, so a right
        ' and a wrong answer sound the same.
        If aan.Visible = True Then
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed4.wav"
        End If

    End Sub 'KlikT2_Click_1

    ''' <summary>
    ''' Handles tens digit 3. Only lbTel1 question 29 completes a number here, 39 in lb139.
    ''' </summary>
    Private Sub KlikT3_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KlikT3.Click
        ' With lbTel1 = "29" this one click writes Som1 = "3", spells negen en dertig and fills
        ' lb139, while Som2 keeps its old text.
        If lbTel1.Text = "29" Then
            Som1.Text = "3"
            goed1.Visible = True
            Getal1.Text = "negen"
            Getal2.Text = "en"
            Getal3.Text = "dertig"
            lb139.Text = "39"
            goedx.Visible = True
        Else
            ' lbTel1 question 33 marks only the tens digit and fills no square.
            If lbTel1.Text = "33" Then
                Som1.Text = "3"
                goed1.Visible = True
            Else
                ' lbTel3 questions 1, 2, 10, 12, 25, 30 and 39 take tens digit 3. They are checked
                ' only when lbTel1 is neither "29" nor "33".
                If lbTel3.Text = "1" Then
                    Som1.Text = "3"
                    goed1.Visible = True
                Else
                    If lbTel3.Text = "2" Then
                        Som1.Text = "3"
                        goed1.Visible = True
                    Else
                        If lbTel3.Text = "10" Then
                            Som1.Text = "3"
                            goed1.Visible = True
                        Else
                            If lbTel3.Text = "12" Then
                                Som1.Text = "3"
                                goed1.Visible = True
                            Else
                                If lbTel3.Text = "25" Then
                                    Som1.Text = "3"
                                    goed1.Visible = True
                                Else
                                    ' The question number 30 here is unrelated to the square
                                    ' lb130, which in this file is filled only by Klik0 for lbTel4
                                    ' question 9.
                                    If lbTel3.Text = "30" Then
                                        Som1.Text = "3"
                                        goed1.Visible = True
                                    Else
                                        If lbTel3.Text = "39" Then
                                            Som1.Text = "3"
                                            goed1.Visible = True
                                        Else
                                            ' lbTel4 question 9 needs 3 here and 0 in Klik0,
                                            ' together making 30 in lb130.
                                            If lbTel4.Text = "9" Then
                                                Som1.Text = "3"
                                                goed1.Visible = True
                                            Else
                                                ' lbTel4 questions 10, 19 and 26 to 28 follow. Of
                                                ' the lbTel4 questions for digit 3, only 9 also has
                                                ' a branch in Klik0.
                                                If lbTel4.Text = "10" Then
                                                    Som1.Text = "3"
                                                    goed1.Visible = True
                                                Else
                                                    If lbTel4.Text = "19" Then
                                                        Som1.Text = "3"
                                                        goed1.Visible = True
                                                    Else
                                                        If lbTel4.Text = "26" Then
                                                            Som1.Text = "3"
                                                            goed1.Visible = True
                                                        Else
                                                            If lbTel4.Text = "27" Then
                                                                Som1.Text = "3"
                                                                goed1.Visible = True
                                                            Else
                                                                If lbTel4.Text = "28" Then
                                                                    Som1.Text = "3"
                                                                    goed1.Visible = True
                                                                Else
                                                                    ' Reached after all fifteen listed questions for
                                                                    ' digit 3 fail to match. Som1 keeps whatever digit
                                                                    ' it held.
                                                                    fout1.Visible = True
                                                                    foutx.Visible = True
                                                                End If
                                                            End If
                                                        End If
                                                    End If
                                                End If
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            End If
        End If
        If aan.Visible = True Then
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed4.wav"
        End If

    End Sub 'KlikT3_Click_1

    ''' <summary>
    ''' Handles tens digit 4. lbTel1 questions 19 and 23 complete 44 and 45 in one click.
    ''' </summary>
    Private Sub KlikT4_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KlikT4.Click
        ' Question 19 spells vier en veertig into lb144, and question 23 below spells vijf en
        ' veertig into lb145. Both show goedx but leave Som2 and goed2 alone.
        If lbTel1.Text = "19" Then
            Som1.Text = "4"
            goed1.Visible = True
            Getal1.Text = "vier"
            Getal2.Text = "en"
            Getal3.Text = "veertig"
            lb144.Text = "44"
            goedx.Visible = True

        Else
            If lbTel1.Text = "23" Then
                Som1.Text = "4"
                goed1.Visible = True
                Getal1.Text = "vijf"
                Getal2.Text = "en"
                Getal3.Text = "veertig"
                lb145.Text = "45"
                goedx.Visible = True

            Else
                ' lbTel1 question 37 takes tens digit 4 without completing a number. It is a
                ' separate question from lbTel3 question 37, which also takes 4 and is completed
                ' in Klik0.
                If lbTel1.Text = "37" Then
                    Som1.Text = "4"
                    goed1.Visible = True
                Else
                    ' lbTel3 questions 3, 11, 27, 28, 33 and 37 are checked next, only when lbTel1
                    ' matched none of 19, 23 and 37.
                    If lbTel3.Text = "3" Then
                        Som1.Text = "4"
                        goed1.Visible = True
                    Else
                        If lbTel3.Text = "11" Then
                            Som1.Text = "4"
                            goed1.Visible = True
                        Else
                            If lbTel3.Text = "27" Then
                                Som1.Text = "4"
                                goed1.Visible = True
                            Else
                                If lbTel3.Text = "28" Then
                                    Som1.Text = "4"
                                    goed1.Visible = True
                                Else
                                    If lbTel3.Text = "33" Then
                                        Som1.Text = "4"
                                        goed1.Visible = True
                                    Else
                                        ' lbTel3 question 37 needs 4 here and 0 in Klik0, together
                                        ' making 40.
                                        If lbTel3.Text = "37" Then
                                            Som1.Text = "4"
                                            goed1.Visible = True
                                        Else
                                            ' lbTel4 questions 11, 20, 29 and 30 to 35 take tens
                                            ' digit 4.
                                            If lbTel4.Text = "11" Then
                                                Som1.Text = "4"
                                                goed1.Visible = True
                                            Else
                                                If lbTel4.Text = "20" Then
                                                    Som1.Text = "4"
                                                    goed1.Visible = True
                                                Else
                                                    ' lbTel4 question 29 also ends at 40 through Klik0.
                                                    ' Both routes write lb140.
                                                    If lbTel4.Text = "29" Then
                                                        Som1.Text = "4"
                                                        goed1.Visible = True
                                                    Else
                                                        If lbTel4.Text = "30" Then
                                                            Som1.Text = "4"
                                                            goed1.Visible = True
                                                        Else
                                                            If lbTel4.Text = "31" Then
                                                                Som1.Text = "4"
                                                                goed1.Visible = True
                                                            Else
                                                                If lbTel4.Text = "32" Then
                                                                    Som1.Text = "4"
                                                                    goed1.Visible = True
                                                                Else
                                                                    If lbTel4.Text = "33" Then
                                                                        Som1.Text = "4"
                                                                        goed1.Visible = True
                                                                    Else
                                                                        If lbTel4.Text = "34" Then
                                                                            Som1.Text = "4"
                                                                            goed1.Visible = True
                                                                        Else
                                                                            If lbTel4.Text = "35" Then
                                                                                Som1.Text = "4"
                                                                                goed1.Visible = True
                                                                            Else
                                                                                ' Reached only after all eighteen listed questions
                                                                                ' for digit 4 fail to match.
                                                                                fout1.Visible = True
                                                                                foutx.Visible = True
                                                                            End If
                                                                        End If
                                                                    End If
                                                                End If
                                                            End If
                                                        End If
                                                    End If
                                                End If
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            End If
        End If
        If aan.Visible = True Then
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed4.wav"
        End If

    End Sub 'KlikT4_Click_1

    ''' <summary>
    ''' Handles tens digit 5. lbTel1 questions 14 and 15 complete 52 and 56. No question pairs tens
    ''' digit 5 with the units button 0.
    ''' </summary>
    Private Sub KlikT5_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KlikT5.Click
        If lbTel1.Text = "14" Then
            Som1.Text = "5"
            goed1.Visible = True
            ' All three word labels are overwritten, so the words of an earlier number never mix
            ' with twee en vijftig. The square for 52 is lb152, and for question 15 it is lb156
            ' with zes en vijftig.
            Getal1.Text = "twee"
            Getal2.Text = "en"
            Getal3.Text = "vijftig"
            lb152.Text = "52"
            goedx.Visible = True

        Else
            If lbTel1.Text = "15" Then
                Som1.Text = "5"
                goed1.Visible = True
                Getal1.Text = "zes"
                Getal2.Text = "en"
                Getal3.Text = "vijftig"
                lb156.Text = "56"
                goedx.Visible = True

            Else
                ' lbTel1 question 39 is the only lbTel1 question that marks tens digit 5 without
                ' completing a number.
                If lbTel1.Text = "39" Then
                    Som1.Text = "5"
                    goed1.Visible = True

                Else
                    ' lbTel3 questions 15, 24, 26, 34 and 36, then lbTel4 questions 12, 21 and 36,
                    ' mark tens digit 5. lbTel3 question 36 and lbTel4 question 36 sit on separate
                    ' labels and each matches on its own.
                    If lbTel3.Text = "15" Then
                        Som1.Text = "5"
                        goed1.Visible = True

                    Else
                        If lbTel3.Text = "24" Then
                            Som1.Text = "5"
                            goed1.Visible = True

                        Else
                            If lbTel3.Text = "26" Then
                                Som1.Text = "5"
                                goed1.Visible = True

                            Else
                                If lbTel3.Text = "34" Then
                                    Som1.Text = "5"
                                    goed1.Visible = True

                                Else
                                    If lbTel3.Text = "36" Then
                                        Som1.Text = "5"
                                        goed1.Visible = True

                                    Else
                                        If lbTel4.Text = "12" Then
                                            Som1.Text = "5"
                                            goed1.Visible = True

                                        Else
                                            If lbTel4.Text = "21" Then
                                                Som1.Text = "5"
                                                goed1.Visible = True

                                            Else
                                                If lbTel4.Text = "36" Then
                                                    Som1.Text = "5"
                                                    goed1.Visible = True

                                                Else
                                                    ' Reached after all eleven listed questions for
                                                    ' digit 5 fail to match.
                                                    fout1.Visible = True
                                                    foutx.Visible = True


                                                End If
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            End If
        End If
        If aan.Visible = True Then
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed4.wav"
        End If

    End Sub 'KlikT5_Click_1

    ''' <summary>
    ''' Handles tens digit 6. lbTel1 question 27 completes 64.
    ''' </summary>
    Private Sub KlikT6_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KlikT6.Click
        ' lbTel1 question 27 completes 64 with vier en zestig in lb164. The round 60 goes to a
        ' different square, lb160, written only by Klik0 for lbTel3 question 14.
        If lbTel1.Text = "27" Then
            Som1.Text = "6"
            goed1.Visible = True
            Getal1.Text = "vier"
            Getal2.Text = "en"
            Getal3.Text = "zestig"
            lb164.Text = "64"
            goedx.Visible = True
        Else
            ' lbTel1 question 38 marks only the tens digit.
            If lbTel1.Text = "38" Then
                Som1.Text = "6"
                goed1.Visible = True
            Else
                ' lbTel3 questions 7, 14, 16, 21, 22 and 35 take tens digit 6, and of these only
                ' 14 continues in Klik0.
                If lbTel3.Text = "7" Then
                    Som1.Text = "6"
                    goed1.Visible = True
                Else
                    ' lbTel3 question 14 needs 6 here and 0 in Klik0, together making 60.
                    If lbTel3.Text = "14" Then
                        Som1.Text = "6"
                        goed1.Visible = True
                    Else
                        If lbTel3.Text = "16" Then
                            Som1.Text = "6"
                            goed1.Visible = True
                        Else
                            If lbTel3.Text = "21" Then
                                Som1.Text = "6"
                                goed1.Visible = True
                            Else
                                If lbTel3.Text = "22" Then
                                    Som1.Text = "6"
                                    goed1.Visible = True
                                Else
                                    If lbTel3.Text = "35" Then
                                        Som1.Text = "6"
                                        goed1.Visible = True
                                    Else
                                        ' lbTel4 questions 13, 22 and 37 are checked last for
                                        ' digit 6.
                                        If lbTel4.Text = "13" Then
                                            Som1.Text = "6"
                                            goed1.Visible = True
                                        Else
                                            If lbTel4.Text = "22" Then
                                                Som1.Text = "6"
                                                goed1.Visible = True
                                            Else
                                                If lbTel4.Text = "37" Then
                                                    Som1.Text = "6"
                                                    goed1.Visible = True
                                                Else
                                                    ' Reached after all eleven listed questions for
                                                    ' digit 6 fail to match.
                                                    fout1.Visible = True
                                                    foutx.Visible = True


                                                End If
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            End If
        End If
        If aan.Visible = True Then
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed4.wav"
        End If

    End Sub 'KlikT6_Click_1

    ''' <summary>
    ''' Handles tens digit 7. lbTel1 question 18 completes 71.
    ''' </summary>
    Private Sub KlikT7_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KlikT7.Click
        If lbTel1.Text = "18" Then
            ' For question 18 the completed number is 71: Getal1 gets the units word for one,
            ' Getal3 zeventig, and the square is lb171.
            Som1.Text = "7"
            goed1.Visible = True
            ' The accents in "één" are part of the word shown. Saving this file in an encoding
            ' without them changes the displayed text.
            Getal1.Text = "één"
            Getal2.Text = "en"
            Getal3.Text = "zeventig"
            lb171.Text = "71"
            goedx.Visible = True

        Else
            ' lbTel1 question 32 marks only the tens digit.
            If lbTel1.Text = "32" Then
                Som1.Text = "7"
                goed1.Visible = True

            Else
                ' lbTel3 questions 5, 6, 13, 17, 18 and 23 take tens digit 7. Question 18 is the
                ' one that Klik0 completes as 70 in lb170.
                If lbTel3.Text = "5" Then
                    Som1.Text = "7"
                    goed1.Visible = True

                Else
                    If lbTel3.Text = "6" Then
                        Som1.Text = "7"
                        goed1.Visible = True

                    Else
                        If lbTel3.Text = "13" Then
                            Som1.Text = "7"
                            goed1.Visible = True

                        Else
                            If lbTel3.Text = "17" Then
                                Som1.Text = "7"
                                goed1.Visible = True

                            Else
                                ' lbTel3 question 18 needs 7 here and 0 in Klik0, together making
                                ' 70.
                                If lbTel3.Text = "18" Then
                                    Som1.Text = "7"
                                    goed1.Visible = True

                                Else
                                    If lbTel3.Text = "23" Then
                                        Som1.Text = "7"
                                        goed1.Visible = True

                                    Else
                                        ' lbTel4 questions 14, 23 and 38 are checked last for
                                        ' digit 7.
                                        If lbTel4.Text = "14" Then
                                            Som1.Text = "7"
                                            goed1.Visible = True

                                        Else
                                            If lbTel4.Text = "23" Then
                                                Som1.Text = "7"
                                                goed1.Visible = True

                                            Else
                                                If lbTel4.Text = "38" Then
                                                    Som1.Text = "7"
                                                    goed1.Visible = True

                                                Else
                                                    ' Reached after all eleven listed questions for
                                                    ' digit 7 fail to match.
                                                    fout1.Visible = True
                                                    foutx.Visible = True


                                                End If
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            End If
        End If
        If aan.Visible = True Then
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed4.wav"
        End If

    End Sub 'KlikT7_Click_1

    ''' <summary>
    ''' Handles tens digit 8. lbTel1 questions 20 and 25 complete 87 and 89. No question pairs tens
    ''' digit 8 with the units button 0.
    ''' </summary>
    Private Sub KlikT8_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KlikT8.Click
        ' Question 20 spells zeven en tachtig into lb187, and question 25 spells negen en tachtig
        ' into lb189.
        If lbTel1.Text = "20" Then
            Som1.Text = "8"
            goed1.Visible = True
            Getal1.Text = "zeven"
            Getal2.Text = "en"
            Getal3.Text = "tachtig"
            lb187.Text = "87"
            goedx.Visible = True

        Else
            If lbTel1.Text = "25" Then
                Som1.Text = "8"
                goed1.Visible = True
                Getal1.Text = "negen"
                Getal2.Text = "en"
                Getal3.Text = "tachtig"
                lb189.Text = "89"
                goedx.Visible = True

            Else
                ' lbTel1 question 34 marks only the tens digit.
                If lbTel1.Text = "34" Then
                    Som1.Text = "8"
                    goed1.Visible = True

                Else
                    ' Only two lbTel3 questions, 8 and 19, take tens digit 8, followed by lbTel4
                    ' questions 15, 24 and 39.
                    If lbTel3.Text = "8" Then
                        Som1.Text = "8"
                        goed1.Visible = True

                    Else
                        If lbTel3.Text = "19" Then
                            Som1.Text = "8"
                            goed1.Visible = True

                        Else
                            If lbTel4.Text = "15" Then
                                Som1.Text = "8"
                                goed1.Visible = True

                            Else
                                If lbTel4.Text = "24" Then
                                    Som1.Text = "8"
                                    goed1.Visible = True

                                Else
                                    If lbTel4.Text = "39" Then
                                        Som1.Text = "8"
                                        goed1.Visible = True

                                    Else
                                        ' Reached after all eight listed questions for digit 8
                                        ' fail to match.
                                        fout1.Visible = True
                                        foutx.Visible = True


                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            End If
        End If
        If aan.Visible = True Then
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed4.wav"
        End If

    End Sub 'KlikT8_Click_1

    ''' <summary>
    ''' Handles tens digit 9. lbTel1 questions 16 and 17 complete 96 and 94.
    ''' </summary>
    Private Sub KlikT9_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KlikT9.Click
        ' Question 16 fills lb196 with zes en negentig, and question 17 fills lb194 with vier en
        ' negentig. lbTel1 holds one text at a time, so only one of them can match.
        If lbTel1.Text = "16" Then
            Som1.Text = "9"
            goed1.Visible = True
            Getal1.Text = "zes"
            Getal2.Text = "en"
            Getal3.Text = "negentig"
            lb196.Text = "96"
            goedx.Visible = True

        Else
            If lbTel1.Text = "17" Then
                Som1.Text = "9"
                goed1.Visible = True
                Getal1.Text = "vier"
                Getal2.Text = "en"
                Getal3.Text = "negentig"
                lb194.Text = "94"
                goedx.Visible = True


            Else
                ' lbTel1 question 36 marks only the tens digit.
                If lbTel1.Text = "36" Then
                    Som1.Text = "9"
                    goed1.Visible = True

                Else
                    ' This is lbTel1 question 40, unrelated to lbTel3 question 40, which takes 2
                    ' and then 0.
                    If lbTel1.Text = "40" Then
                        Som1.Text = "9"
                        goed1.Visible = True

                    Else
                        ' lbTel3 question 20 needs 9 here and 0 in Klik0, together making 90.
                        If lbTel3.Text = "20" Then
                            Som1.Text = "9"
                            goed1.Visible = True

                        Else
                            ' lbTel4 questions 16, 25 and 40 come last. lbTel4 question 40 is a
                            ' third, separate question 40 alongside those of lbTel1 and lbTel3.
                            If lbTel4.Text = "16" Then
                                Som1.Text = "9"
                                goed1.Visible = True

                            Else
                                If lbTel4.Text = "25" Then
                                    Som1.Text = "9"
                                    goed1.Visible = True

                                Else
                                    If lbTel4.Text = "40" Then
                                        Som1.Text = "9"
                                        goed1.Visible = True

                                    Else
                                        ' Reached after all eight listed questions for digit 9
                                        ' fail to match.
                                        fout1.Visible = True
                                        foutx.Visible = True


                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            End If
        End If
        If aan.Visible = True Then
            audio.URL = "C:\Cyrono-cd\Geluiden\Media\goed4.wav"
        End If

    End Sub 'KlikT9_Click_1

    ''' <summary>
    ''' Handles units digit 0. It reads only lbTel3 and lbTel4, never lbTel1, and does not look at
    ''' Som1. The filled number comes from the question label alone. Every match completes a round
    ''' number, so there is no units word.
    ''' </summary>
    Private Sub Klik0_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Klik0.Click
        ' lbTel3 is tested before lbTel4 here, so a listed lbTel3 number decides the answer even
        ' when lbTel4 also holds a listed one.
        If lbTel3.Text = "14" Then
            ' Som2 gets "0" whichever question matched, and the square is chosen from the
            ' question, not from Som1. For lbTel3 = "14", clicking 6 sets Som1 = "6" and goed1,
            ' then clicking 0 sets Som2 = "0", goed2, Getal3 = "zestig" and lb160 = "60". Clicking
            ' 0 first, or after a wrong tens digit, fills lb160 just the same.
            Som2.Text = "0"
            goed2.Visible = True
            ' Getal1 and Getal2 are emptied so that a units word and "en" left by an earlier
            ' answer, such as "vijf" "en", do not stay in front of the tens word.
            Getal1.Text = ""
            Getal2.Text = ""
            ' For a round number the tens word is the full Dutch word, so zestig stands alone in
            ' Getal3 once the other two labels are emptied.
            Getal3.Text = "zestig"
            lb160.Text = "60"
            goedx.Visible = True

        Else
            ' lbTel3 question 18 completes 70 after tens digit 7, spelling zeventig into the
            ' emptied word labels.
            If lbTel3.Text = "18" Then
                Som2.Text = "0"
                goed2.Visible = True
                Getal1.Text = ""
                Getal2.Text = ""
                Getal3.Text = "zeventig"
                lb170.Text = "70"
                goedx.Visible = True

            Else
                ' lbTel3 question 20 completes 90 after tens digit 9.
                If lbTel3.Text = "20" Then
                    Som2.Text = "0"
                    goed2.Visible = True
                    Getal1.Text = ""
                    Getal2.Text = ""
                    Getal3.Text = "negentig"
                    lb190.Text = "90"
                    goedx.Visible = True

                Else
                    ' lbTel3 question 37 and lbTel4 question 29 both end in 40 and both write
                    ' lb140. Either one completes the same square.
                    If lbTel3.Text = "37" Then
                        Som2.Text = "0"
                        goed2.Visible = True
                        Getal1.Text = ""
                        Getal2.Text = ""
                        Getal3.Text = "veertig"
                        lb140.Text = "40"
                        goedx.Visible = True

                    Else
                        ' The only place that changes a question label. Setting lbTel3 from 40 to
                        ' 41 stops both this branch and the lbTel3 = "40" test in KlikT2 from
                        ' matching. A second click on 0 then falls through to the lbTel4 tests or
                        ' to the wrong mark. No handler here lists 41 for lbTel3.
                        If lbTel3.Text = "40" Then
                            ' The label is rewritten before the marks are set. lbTel3 is compared
                            ' only at the top of each test, and no later test in this chain runs
                            ' once this branch is taken, so the new text does not affect the rest
                            ' of this click.
                            lbTel3.Text = "41"
                            Som2.Text = "0"
                            goed2.Visible = True
                            Getal1.Text = ""
                            Getal2.Text = ""
                            Getal3.Text = "twintig"
                            ' lb120 is written only here, so the square for 20 can only be filled
                            ' through lbTel3 question 40. The lbTel1 questions for tens digit 2
                            ' fill 25, 29, 23 and 27 instead.
                            lb120.Text = "20"
                            goedx.Visible = True

                        Else
                            ' lbTel4 is reached only when lbTel3 holds none of 14, 18, 20, 37 and
                            ' 40. lbTel4 question 9 pairs with tens digit 3 to make 30.
                            If lbTel4.Text = "9" Then
                                Som2.Text = "0"
                                goed2.Visible = True
                                Getal1.Text = ""
                                Getal2.Text = ""
                                Getal3.Text = "dertig"
                                lb130.Text = "30"
                                goedx.Visible = True

                            Else
                                ' lbTel4 question 29 pairs with tens digit 4. If lbTel3 question
                                ' 37 has already filled lb140, writing "40" again leaves the
                                ' square unchanged.
                                If lbTel4.Text = "29" Then
                                    Som2.Text = "0"
                                    goed2.Visible = True
                                    Getal1.Text = ""
                                    Getal2.Text = ""
                                    Getal3.Text = "veertig"
                                    lb140.Text = "40"
                                    goedx.Visible = True

                                Else
                                    ' There is no separate units wrong mark. A wrong click on 0
                                    ' shows the same fout1 and foutx as a wrong tens click, and
                                    ' this handler requests no sound.
                                    fout1.Visible = True
                                    foutx.Visible = True


                                End If
                            End If
                        End If
                    End If
                End If
            End If
        End If


    End Sub 'Klik0_Click_1
End Class 'honderdveldTE
